' Lets the user maintain one kind of department, either "1" or "2" as chosen by a derived form
' through SetGamenBasicInfo, in the editable grid dgdBumonInfo. A second grid,
' dgdBumonHaifuShukei, lists the linked departments of whichever row is active. Load fetches
' ResultData through the business-logic gateway, builds BumonView (one typed row per grid row,
' kept index-aligned with the grid) and fills both grids. Cell edits are written back into the
' BumonView rows, and HasErrorOnRow validates the active row before focus moves, lines are added
' or the settings dialog opens. UpdateDatabase attaches new rows and sends ResultData back on F9
' and on closing. The flags isLoaded, isFuncKeyDown, isEnterKeyDown and isUpdate, plus each grid's
' Redraw property, coordinate these event handlers.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' -----------------------------------------------------------------
''' プロジェクト : Zai.Bm.UI
''' クラス  : frmZaiBmHaifuShukeiInput
''' -----------------------------------------------------------------
''' <para>
''' 部門配賦集計設定画面クラス
''' </para>
''' </summary>
''' <remarks></remarks>
''' -----------------------------------------------------------------
Public Class frmZaiBmHaifuShukeiInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "定数値定義"
    ''' <summary>
    ''' Lower bound for the grid's row count: with 5 loaded departments the grid still gets 22 rows
    ''' (17 of them padding), while 30 departments give 30 rows.
    ''' </summary>
    Protected Const DefaultRowCount As Integer = 22
    ''' <summary>
    ''' Column indexes of dgdBumonInfo (Code=0 through Shukeisaki=3); MoveFocus and the key handlers
    ''' treat Shukeisaki as the last column of a row, so adding a column after it changes where
    ''' Enter and Tab wrap.
    ''' </summary>
    Protected Enum ColDgdBumonInfo As Integer
        Code
        Name
        Furigana
        Shukeisaki
    End Enum

    ''' <summary>
    ''' Columns of the linked-department grid; SetDataHaifuShukeiSheet writes them through the
    ''' literal indexes 0 and 1, which match this order.
    ''' </summary>
    Protected Enum ColDgdBumonHaifuShukei As Integer
        Code
        Name
    End Enum

    '"1" = 費用部門
    Protected Const KyotsuhiBumon As String = "1"
    '"2" = 配賦集計先部門
    Protected Const NinniShukeisakiBumon As String = "2"
#End Region

#Region "定数定義"
    '配賦計算対象期の年月数
    Const HaifuKeisanSetTsukisu As Integer = 1
#End Region

#Region "メンバ変数"
    ''' <summary>
    ''' Sheet caption used only inside error messages; SetGamenBasicInfo sets it.
    ''' </summary>
    Protected m_BumonInfoSheetName As String
    ''' <summary>
    ''' Department kind shown by this form ("1" or "2"); it filters BumonView, is passed to GetData
    ''' and SetData, and selects the validation and save rules.
    ''' </summary>
    Protected m_KyotsuhiShukeisakiBumonKbn As String
    ''' <summary>
    ''' Everything the form edits, as returned by GetResultData and later passed whole to SetData.
    ''' </summary>
    Protected m_ZaiBmHaifuShukeiInputResultData As ZaiBmHaifuShukeiInputResultData

    ''' <summary>
    ''' Backing list for BumonView: element i is the data row behind grid row i. Padding and
    ''' inserted rows are Detached rows that UpdateDatabase may later attach to the table.
    ''' </summary>
    Private bumonArray As ArrayList
#End Region

    ''' <summary>
    ''' Accumulates the IME reading strings typed while editing the Name column; LeaveEdit copies it
    ''' into an empty Furigana cell.
    ''' </summary>
    Protected bumonNameFuriganaTemp As String
    ''' <summary>
    ''' Declared WithEvents so the ResultString handler stays attached when Load replaces this
    ''' instance with the grid's own Ime.
    ''' </summary>
    Protected WithEvents bumonNameFuriganaImeHandler As New ImeHandler
    ''' <summary>
    ''' Highest BumonNaibuID seen so far; InsertBumonViewEmptyRow increments it so each new row gets
    ''' a distinct id.
    ''' </summary>
    Protected maxBumonNaibuID As Integer

    ''' <summary>
    ''' Set only when Load finishes without an exception; Validating, EnterEdit and the Closing
    ''' cancel path all depend on it.
    ''' </summary>
    Protected isLoaded As Boolean = False
    ''' <summary>
    ''' While True, HasErrorOnRow returns False without checking. It is raised around InsertLine and
    ''' on Escape, and cleared at the start of every grid KeyDown.
    ''' </summary>
    Protected isFuncKeyDown As Boolean = False
    ''' <summary>
    ''' Records that Enter was pressed in the Shukeisaki column, so the following LeaveEdit opens
    ''' the settings dialog once and then clears it.
    ''' </summary>
    Private isEnterKeyDown As Boolean = False
    ''' <summary>
    ''' Raised by any cell value change or by an OK from the settings dialog; UpdateDatabase uses it
    ''' for the basic-info step and clears it after a save.
    ''' </summary>
    Protected isUpdate As Boolean = False

#Region "プロパティ"
    Friend Property BumonInfoSheetName() As String
        Get
            Return m_BumonInfoSheetName
        End Get
        Set(ByVal Value As String)
            m_BumonInfoSheetName = Value
        End Set
    End Property

    Friend Property KyotsuhiShukeisakiBumonKbn() As String
        Get
            Return m_KyotsuhiShukeisakiBumonKbn
        End Get
        Set(ByVal Value As String)
            m_KyotsuhiShukeisakiBumonKbn = Value
        End Set
    End Property

    Friend Property ResultData() As ZaiBmHaifuShukeiInputResultData
        Get
            Return Me.m_ZaiBmHaifuShukeiInputResultData
        End Get
        Set(value As ZaiBmHaifuShukeiInputResultData)
            Me.m_ZaiBmHaifuShukeiInputResultData = value
        End Set
    End Property

    Friend Property BumonView() As ArrayList
        Get
            Return bumonArray
        End Get
        Set(value As ArrayList)
            bumonArray = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Runs in Load before any data is fetched, and the base version leaves both values Nothing.
    ''' Later code passes KyotsuhiShukeisakiBumonKbn to GetData and calls Equals on it, so an
    ''' override has to set it to "1" or "2".
    ''' </summary>
    Protected Overridable Sub SetGamenBasicInfo()
        BumonInfoSheetName = Nothing
        KyotsuhiShukeisakiBumonKbn = Nothing
    End Sub

    ''' <summary>
    ''' F9 instantiates the returned type with Activator and casts it to frmZaiFwPrintShijiBase.
    ''' With the base Nothing, CreateInstance throws and F9's Catch reports the failure.
    ''' </summary>
    Protected Overridable Function GetPrintShijiFromType() As System.Type
        Return Nothing
    End Function


#Region "イベント処理"

    ''' -----------------------------------------------------------------
    ''' <summary>
    ''' フォームロード時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------
    Protected Sub frmZaiBmHaifuShukeiInput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The order below matters: the kind must be set before GetResultData, ResultData must
        ' exist before BumonView is built, and BumonView must exist before either grid is filled.
        Try
            ' The grid's own Enter/Tab movement is turned off because dgdBumonInfo_KeyDown and
            ' MoveFocus drive cell navigation themselves.
            dgdBumonInfo.Controller.IsFocusMoveOnEnter = False
            dgdBumonInfo.Controller.IsMoveOnTab = False
            btnBaseAffirmation.MoveShiftEnter = False
            'コントロールデザイナーの場合は以降の処理は行わない
            If DesignMode Then
                ' In the designer no user context or data exists, so everything after the basic
                ' grid settings is skipped.
                Return
            End If

            ' The grid is switched to the editing mode shown here and initialised before any data
            ' is written into it.
            Me.dgdBumonInfo.Controller.IsSubstituteTextEditor = True
            Me.dgdBumonInfo.Controller.InitSheet()
            Me.dgdBumonInfo.Controller.IsCellMoveOnTab = True
            Me.dgdBumonHaifuShukei.Controller.InitSheet()
            dgdBumonInfo.HighlightEditText = True

            Me.SetGamenBasicInfo()

            ' From here on, ResultString events come from the grid's IME, so readings typed into
            ' grid cells reach bumonNameFuriganaTemp.
            bumonNameFuriganaImeHandler = dgdBumonInfo.Ime
            bumonNameFuriganaTemp = String.Empty

            'DBからデータ情報取得
            GetResultData()

            'Arraylistオブジェクトへデータ設定
            GetBumonViewData()

            '部門情報一覧シート設定
            SetDataBumonSheet()

            dgdBumonInfo.KeyAction(MKeyAction.GoToNextPage)

            '配賦集計部門一覧シート設定
            SetDataHaifuShukeiSheet()

            'V20140509_001 ADD START
            If IsPastNoEdit Then
                ' In the past-year mode the whole grid is read-only, and SetEnableFanction also
                ' keeps F6 to F8 off.
                dgdBumonInfo.EditType = EditType.ReadOnly
                dgdBumonInfo.ImeMode = ImeMode.Disable
            End If
            'V20140509_001 ADD END

            'ロード処理が正常に終了しました
            isLoaded = True

        Catch ex As Exception
            ' On any failure isLoaded stays False, so the Closing handler will not cancel a close
            ' and Validating skips the row check.
            UIUtil.ShowErrorMessage(String.Format("{0}を読込む時の処理でエラーが発生しました。", Me.Name), ex)
        End Try
    End Sub


    ''' -----------------------------------------------------------------
    ''' <summary>
    ''' 画面が閉じられる時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------
    Protected Sub frmZaiBmHaifuShukeiInput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' Closing saves with isClose True. Because Or does not short-circuit, HasErrorOnRow runs
        ' and may show its message even when the close was already cancelled. Either condition
        ' returns focus to the grid without saving.
        Try
            'エラー場合は閉じる事が出来ません。
            If e.Cancel Or HasErrorOnRow() Then
                'V20130923_003 ADD START
                dgdBumonInfo.Focus()
                'V20130923_003 ADD END
                Return
            End If
            'DBデータ更新処理
            Me.UpdateDatabase(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("{0}を終了する時の処理でエラーが発生しました。", Me.Name), ex)
            ' A save failure keeps the form open only after a successful load; a form whose load
            ' failed can still be closed.
            If isLoaded Then
                e.Cancel = True
            End If
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' F6キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' F6 adds a line: it reuses the first row whose code cell has no value, or appends a new
        ' grid line and a matching empty BumonView row. For example, with 22 filled rows AddLine
        ' makes 23 grid rows and InsertBumonViewEmptyRow(22) appends, because Count 22 is not
        ' below 22.
        Try
            'F6キーが押下可能である場合
            If uclBaseFunction.F6Enabled Then
                'シートにフォーカスがある場合
                If dgdBumonInfo.Equals(Me.ActiveControl) Then
                    'エラーのない場合
                    If HasErrorOnRow() = False Then
                        'シートの再描画フラグをOFFに設定します。
                        dgdBumonInfo.Redraw = False
                        ' Stays -1 when every code cell holds a value, which selects the append
                        ' branch below.
                        Dim rowindex As Integer = -1

                        '部門コードが空白の行をアクティブ行に設定
                        For i = 0 To dgdBumonInfo.MaxMRows - 1
                            If Not dgdBumonInfo(i, 0, 0).Value Is Nothing Then
                                Continue For
                            Else
                                rowindex = i
                                Exit For
                            End If
                        Next
                        '部門コードが空白の行がなかったら、行を追加しアクティブ行にする
                        If rowindex <> -1 Then
                            dgdBumonInfo.ActivePosition = New MPosition(rowindex, 0, 0)
                        Else
                            dgdBumonInfo.Controller.AddLine()
                            ' Grows BumonView together with the grid so grid row i and
                            ' BumonView(i) still refer to the same department.
                            Me.InsertBumonViewEmptyRow(dgdBumonInfo.MaxMRows - 1)
                            dgdBumonInfo.ActivePosition = New MPosition(dgdBumonInfo.MaxMRows - 1, 0, 0)
                        End If

                        '配賦集計部門一覧シート設定
                        SetDataHaifuShukeiSheet()

                        'シートの再描画フラグをONに設定します。
                        dgdBumonInfo.Redraw = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行追加処理でエラーが発生しました。", ex)
        End Try
     End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' F7キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' F7 inserts a line above the active row. BumonView gets its empty row at the same index
        ' first, then the grid line is inserted, so everything below shifts by one in both.
        Try
            'F7キーが押下可能である場合
            If uclBaseFunction.F7Enabled Then
                'シートにフォーカスがある場合
                If dgdBumonInfo.Equals(Me.ActiveControl) Then
                    If HasErrorOnRow() = False Then
                        'シートの再描画フラグをOFFに設定します。
                        dgdBumonInfo.Redraw = False

                        ' ArrayList.Insert at the active index moves later entries down one place,
                        ' matching what InsertLine does to the grid.
                        Me.InsertBumonViewEmptyRow(dgdBumonInfo.ActivePosition.MRow)

                        '行挿入処理の場合、エラーチェックを行わない
                        isFuncKeyDown = True

                        '行を挿入します。
                        dgdBumonInfo.Controller.InsertLine(dgdBumonInfo.ActivePosition.MRow)

                        ' The check is suppressed only for the duration of InsertLine, whose cell
                        ' events would otherwise validate a half-built row.
                        isFuncKeyDown = False
                        'アクティブセルを移動
                        dgdBumonInfo.ActivePosition = New MPosition(dgdBumonInfo.ActivePosition.MRow, 0, 0)

                        '配賦集計部門一覧シート設定
                        SetDataHaifuShukeiSheet()
                        'シートの再描画フラグをONに設定します。
                        dgdBumonInfo.Redraw = True
                    End If

                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行挿入処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' F9キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' F9 first saves with isClose False, so new rows whose code is blank stay detached and
        ' unsaved, then opens the print dialog type supplied by the derived form.
        Try
            'エラーの場合は処理を行いません。
            If HasErrorOnRow() Then
                Return
            End If

            'エラー情報クリア
            dgdBumonInfo.Controller.ClearCellError(dgdBumonInfo.ActivePosition)

            'DBデータ更新処理
            UpdateDatabase(False)

            ' The Using block disposes the dialog after ShowDialog returns.
            Using printFormDialog As frmZaiFwPrintShijiBase = DirectCast(System.Activator.CreateInstance(GetPrintShijiFromType()), frmZaiFwPrintShijiBase)
                FormController.Instance.ShowDialog(printFormDialog, Me)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力指示画面呼出処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' F10キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Only moves focus; closing is left to the button's Click or Enter in ProcessDialogKey.
        Try
            If uclBaseFunction.F10Enabled Then
                '確認ボタンにフォーカスを移す。
                btnBaseAffirmation.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンへのフォーカス移動処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' F12キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Close raises the Closing handler, which validates the active row and saves.
        Try
            '画面を閉じる
            If Me.uclBaseFunction.F12Enabled Then
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' SF6キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' Pages whichever grid has focus; when focus is elsewhere the department grid is paged.
        Try
            If Me.uclBaseFunction.SF6Enabled Then
                'データシートにフォーカスがある場合
                If dgdBumonHaifuShukei.Equals(Me.ActiveControl) Then
                    dgdBumonHaifuShukei.Controller.PageScroll(True)
                Else
                    dgdBumonInfo.Controller.PageScroll(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' SF7キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' Same as SF6, paging in the opposite direction.
        Try
            If Me.uclBaseFunction.SF7Enabled Then
                'データシートにフォーカスがある場合
                If dgdBumonHaifuShukei.Equals(Me.ActiveControl) Then
                    dgdBumonHaifuShukei.Controller.PageScroll(False)
                Else
                    dgdBumonInfo.Controller.PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行後退処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' SF12キーが押下された時の処理を行います。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If uclBaseFunction.SF12Enabled Then
                ' Closes every form through FormController, so each form's own Closing logic,
                ' including the save here, still runs.
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了処理で失敗しました。", ex)
        End Try
    End Sub


    ''' ------------------------------------------------
    ''' <summary>
    ''' 確認ボタンが押された時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click
        ' The button only closes the form; validation and saving happen in the Closing handler.
        Try
            If Me.btnBaseAffirmation.Enabled Then
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シート上でキーが押下された時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgdBumonInfo.KeyDown
        ' Implements custom Enter/Tab navigation through the grid and records Escape and Enter for
        ' other handlers. Both flags are reset on every key press.
        Try
            Dim col As Integer = dgdBumonInfo.ActivePosition.Column
            Dim mRow As Integer = dgdBumonInfo.ActivePosition.MRow

            '★ファンクション移動クリア
            Me.isEnterKeyDown = False
            Me.isFuncKeyDown = False

            '★shift + Tab、shift + Enterキー
            Select Case e.KeyData
                ' Keys.Back Or Keys.LButton equals Keys.Tab and adding Keys.MButton equals
                ' Keys.Return, so these cases are Shift+Tab and Shift+Enter. From the first cell
                ' (0,0,0) focus wraps back to the confirm button.
                Case Keys.Shift Or Keys.Back Or Keys.LButton,
                     Keys.Shift Or Keys.Back Or Keys.LButton Or Keys.MButton
                    'シート先頭位置
                    Dim firstActivePosiion As New MPosition(0, 0, 0)
                    If firstActivePosiion.Equals(dgdBumonInfo.ActivePosition) Then
                        Me.btnBaseAffirmation.Focus()
                    Else
                        Me.MoveFocus(e)
                    End If
                    e.Handled = True
                ' Enter in the Shukeisaki column only records the key and leaves e.Handled False;
                ' LeaveEdit then opens the settings dialog. Tab in that column moves on normally.
                Case Keys.Return, Keys.Tab
                    If e.KeyData = Keys.Return Then

                        '★アクティブポジション取得
                        Dim activePosition As MPosition = dgdBumonInfo.ActivePosition

                        If activePosition.Column = ColDgdBumonInfo.Shukeisaki Then
                            'Enterキーを記録
                            Me.isEnterKeyDown = True
                            Exit Sub
                        End If
                    End If

                    '★シート後尾位置
                    Dim lastActivePosition As New MPosition(dgdBumonInfo.MaxMRows - 1, ColDgdBumonInfo.Shukeisaki, 0)

                    If lastActivePosition.Equals(dgdBumonInfo.ActivePosition) Then
                        Me.btnBaseAffirmation.Focus()
                    Else
                        Me.MoveFocus(e)
                    End If
                    e.Handled = True
                ' Suppresses the row check until the next key press, so cancelling an edit with
                ' Escape does not raise a validation message.
                Case Keys.Escape
                    Me.isFuncKeyDown = True
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シート上でキーが押下された時の処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シートにフォーカスが当たった時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgdBumonInfo.Enter
        Try
            ' F6 to F8 are only available while the department grid has focus.
            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートにフォーカスが当たった時の処理で失敗しました。", ex)
        End Try
    End Sub


    ''' ------------------------------------------------
    ''' <summary>
    ''' シートからフォーカスが離れた時の検証処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles dgdBumonInfo.Validating
        ' Keeps focus inside the grid while the active row fails HasErrorOnRow; before load
        ' completes the check is skipped.
        Try
            'V20130924_005 CHG START
            If isLoaded AndAlso HasErrorOnRow() Then
                e.Cancel = True
            End If
            'V20130924_005 CHG END
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカスが離れた時の検証処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シートからフォーカスが離れた時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgdBumonInfo.Leave
        Try
            Me.SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカスが離れた時の処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' 設定ボタンが押下された時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_CellNotify(ByVal sender As Object, ByVal e As MCellNotifyEventArgs) Handles dgdBumonInfo.CellNotify
        ' A ShortcutMenu notification from a row opens the settings dialog, but only when that row
        ' has a non-blank code.
        Try
            If Not dgdBumonInfo.Enabled Then
                Return
            End If

            '設定ボタンが押下された場合
            If CellNotifyEvents.ShortcutMenu.Equals(e.Name) Then
                If Not IsNullOrEmpty(NStr(dgdBumonInfo(e.Position.MRow, ColDgdBumonInfo.Code, 0).Value)) Then
                    Me.ShukeiSheetView(e.Position.MRow)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' ------------------------------------------------
    ''' <summary>
    ''' フリガナ取得時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub bumonNameFuriganaImeHandler_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles bumonNameFuriganaImeHandler.ResultString
        Try
            ' Each completed composition appends its reading, so typing a name in two conversions
            ' yields both readings joined in order.
            bumonNameFuriganaTemp = bumonNameFuriganaTemp + e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時の処理で失敗しました。", ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シートのセルが編集状態となった時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_EnterEdit(ByVal sender As Object, ByVal e As MEnterEditEventArgs) Handles dgdBumonInfo.EnterEdit
        ' Ignored during load and whenever code has Redraw off, so programmatic fills do not clear
        ' the reading or rebuild the second grid.
        Try
            'ロード中は処理を行わない
            If isLoaded AndAlso dgdBumonInfo.Redraw Then
                If CInt(ColDgdBumonInfo.Name).Equals(dgdBumonInfo.ActivePosition.Column) Then
                    ' Starting to edit the name discards readings collected for an earlier name.
                    Me.bumonNameFuriganaTemp = String.Empty
                End If

                ' Refreshes the linked-department grid to follow the row now being edited.
                Me.SetDataHaifuShukeiSheet()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("{0}のセルが編集状態となった時の処理で失敗しました。", Me.BumonInfoSheetName), ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シートのセルの編集状態が終了した時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_LeaveEdit(ByVal sender As Object, ByVal e As MLeaveEditEventArgs) Handles dgdBumonInfo.LeaveEdit
        ' Handles the end of editing per column, using the grid's active position as the edited
        ' cell.
        Try
            Dim propertyMRow As Integer = dgdBumonInfo.ActivePosition.MRow
            Dim propertyColumn As Integer = dgdBumonInfo.ActivePosition.Column
            Dim propertyMCell As MCell
            Dim bumonData As M_CmmZaiKomonsakiBumonInfoRow
            Select Case propertyColumn
                Case ColDgdBumonInfo.Code
                    If HasErrorOnRow() Then
                        ' An invalid code keeps the cell in edit mode.
                        e.Cancel = True
                    End If

                Case ColDgdBumonInfo.Name
                    ' An empty name does nothing; otherwise the collected reading is used only if
                    ' Furigana is still empty, and that value is also copied into the data row.
                    If String.Empty.Equals(dgdBumonInfo.ActiveCell.Text) Then
                    Else
                        propertyMCell = dgdBumonInfo(propertyMRow, ColDgdBumonInfo.Furigana, 0)
                        If String.Empty.Equals(propertyMCell.Text) Then
                            ' The grid row index doubles as the BumonView index; this relies on
                            ' the two staying aligned.
                            bumonData = BumonView(propertyMRow)
                            propertyMCell.Text = bumonNameFuriganaTemp
                            bumonData.NFurigana = Me.dgdBumonInfo.Controller.GetDBValue(New MPosition(propertyMRow, ColDgdBumonInfo.Furigana, 0))
                        End If
                    End If

                Case ColDgdBumonInfo.Furigana

                Case ColDgdBumonInfo.Shukeisaki
                    ' Opens the settings dialog for Enter in the Shukeisaki column, then clears
                    ' the flag so later focus changes do not reopen it.
                    If isEnterKeyDown Then
                        If Not IsNullOrEmpty(NStr(dgdBumonInfo(propertyMRow, ColDgdBumonInfo.Code, 0).Value)) Then
                            Me.ShukeiSheetView(propertyMRow)
                        End If
                        isEnterKeyDown = False
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("{0}のセルの編集状態が終了した時の処理で失敗しました。", Me.BumonInfoSheetName), ex)
        End Try
    End Sub

    ''' ------------------------------------------------
    ''' <summary>
    ''' シートのセルの値が変更された時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    ''' ------------------------------------------------
    Protected Sub dgdBumonInfo_CellValueChanged(ByVal sender As Object, ByVal e As MCellValueChangedEventArgs) Handles dgdBumonInfo.CellValueChanged
        ' Copies the edited value into the BumonView row. Redraw doubles as a guard:
        ' SetDataBumonSheet fills cells with Redraw off so those writes are not copied back or
        ' counted as edits, and turning it off here blocks re-entry.
        Try
            '再表示中の場合
            If dgdBumonInfo.Redraw Then
                'シートの再描画フラグをOFFに設定します。
                dgdBumonInfo.Redraw = False

                Dim rowIndex As Integer = dgdBumonInfo.ActivePosition.MRow
                Dim dbData As M_CmmZaiKomonsakiBumonInfoRow = BumonView(rowIndex)

                ' Only Code, Name and Furigana are stored; a change in the Shukeisaki column still
                ' sets isUpdate but writes nothing.
                Select Case dgdBumonInfo.ActivePosition.Column
                    Case ColDgdBumonInfo.Code
                        dbData.NBumonCode = Me.dgdBumonInfo.Controller.GetDBValue(New MPosition(rowIndex, ColDgdBumonInfo.Code, 0))
                    Case ColDgdBumonInfo.Name
                        dbData.NBumonName = Me.dgdBumonInfo.Controller.GetDBValue(New MPosition(rowIndex, ColDgdBumonInfo.Name, 0))
                    Case ColDgdBumonInfo.Furigana
                        dbData.NFurigana = Me.dgdBumonInfo.Controller.GetDBValue(New MPosition(rowIndex, ColDgdBumonInfo.Furigana, 0))
                End Select

                '更新フラグを設定
                Me.isUpdate = True

                'シートの再描画フラグをONに設定します。
                dgdBumonInfo.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("{0}のセルの値が変更された時の処理で失敗しました。", Me.BumonInfoSheetName), ex)
        End Try
    End Sub
#End Region

#Region "データ取得"


#Region "基本データ取得処理"
    ''' <summary>
    ''' Rebuilds BumonView from the loaded table: it takes the current maximum BumonNaibuID across
    ''' all kinds, then adds the rows whose KyotsuhiBumon equals the form's kind, sorted by
    ''' BumonCode. For kind "1" the filter reads KyotsuhiBumon = '1'.
    ''' </summary>
    Protected Sub GetBumonViewData()
        BumonView = New ArrayList()
        ' 部門内部IDの最大値を設定
        maxBumonNaibuID = NInt(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute("MAX(BumonNaibuID)", ""))
        Dim bumonRows() As M_CmmZaiKomonsakiBumonInfoRow = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                                                "KyotsuhiBumon = '{0}'", KyotsuhiShukeisakiBumonKbn), "BumonCode")
        BumonView.AddRange(bumonRows)
    End Sub


    ''' ------------------------------------------------
    ''' <summary>
    ''' DBからデータを取得します。
    ''' </summary>
    ''' ------------------------------------------------
    Protected Sub GetResultData()
        ' Loads ResultData for the form's kind and keeps a copy of BumonInfo in BumonDataLoad.
        ' UpdateDatabase refreshes that copy after every save, and ShukeiSheetView calls this
        ' method again to reload.
        Dim resultLogic As ZaiBmHaifuShukeiInputBusinessLogicGW = New ZaiBmHaifuShukeiInputBusinessLogicGW()
        Me.ResultData = resultLogic.GetData(Me.UserContext, KyotsuhiShukeisakiBumonKbn)
        Me.ResultData.BumonDataLoad = DirectCast(ResultData.BumonInfo.Copy(), CmmZaiKomonsakiBumonInfoData)
        resultLogic = Nothing
    End Sub
#End Region

    ''' ------------------------------------------------
    ''' <summary>
    ''' アクティブポジション上の行に重複している部門コードがあるかチェックします。
    ''' </summary>
    ''' <returns>True：重複あり、False：重複なし</returns>
    ''' <remarks></remarks>
    ''' ------------------------------------------------
    Protected Function HasErrorOnRow() As Boolean
        ' F8をやっている場合はチェックを行わない
        If isFuncKeyDown Then

            ' Set during line insertion and after Escape, so those paths never show a message or
            ' mark a cell.
            Return False
        End If

        Dim hasError As Boolean = False
        Dim mRow As Integer = dgdBumonInfo.ActivePosition.MRow
        Dim msgId As String = String.Empty
        Dim position As MPosition
        Dim bumonData As M_CmmZaiKomonsakiBumonInfoRow

        '等価部門チェック
        If IsDuplicateBumonCode(mRow) Then
            hasError = True
            msgId = "Zai_Err_DuplicationBumonCode"
        Else
            '・キー部.部門コード
            '[費用部門]
            '　自治体以外ならば、空白不可
            '[配賦集計先部門]
            '　空白不可
            If Me.KyotsuhiShukeisakiBumonKbn.Equals(KyotsuhiBumon) Then
                bumonData = BumonView(mRow)
                If DataRowState.Detached.Equals(bumonData.RowState) Then
                    If IsSpaceOnlyBumonCode(mRow) Then
                        hasError = True
                        msgId = "Zai_Err_BumonCode"
                    End If
                Else
                    If IsEmptyUpdateBumonCode(mRow) Then
                        hasError = True
                        msgId = "Zai_Err_BumonCode"
                    End If
                End If
            ElseIf Me.KyotsuhiShukeisakiBumonKbn.Equals(NinniShukeisakiBumon) Then
                If IsSpaceOnlyBumonCode(mRow) Then
                    hasError = True
                    msgId = "Zai_Err_BumonCode"
                End If
            End If
        End If

        ' The code cell of the active row is marked, and the mark is cleared once the user answers
        ' OK. The function still returns True, so the caller blocks the action either way.
        If hasError Then
            position = New MPosition(mRow, 0, 0)
            dgdBumonInfo.Controller.SetCellError(position)
            If DialogResult.OK.Equals(UIUtil.ShowMessage(Me.UserContext, msgId)) Then
                dgdBumonInfo.Controller.ClearCellError(position)
            End If
        End If

        Return hasError
    End Function

    ''' <summary>
    ''' Checks every grid row with IsDuplicateBumonCode and stops at the first duplicate, returning
    ''' True for it.
    ''' </summary>
    Protected Function IsDuplicateBumonCodeAllRow() As Boolean
        Dim hasError As Boolean = False

        For i As Integer = 0 To dgdBumonInfo.MaxMRows - 1
            hasError = IsDuplicateBumonCode(i)
            If hasError Then
                Exit For
            End If
        Next

        Return hasError
    End Function

    ''' <summary>
    ''' Returns True when the row's code matches another grid row or any table row other than
    ''' itself. When that row's Code cell is the active cell, its text is read through ActiveCell.
    ''' Grid codes are padded to three characters, so "1" and "1 " compare equal.
    ''' </summary>
    Protected Function IsDuplicateBumonCode(ByVal mRowIndex As Integer) As Boolean
        Dim hasError As Boolean = False
        Dim bumonCode As String
        Dim bumonData As M_CmmZaiKomonsakiBumonInfoRow
        If dgdBumonInfo.ActivePosition.Column = ColDgdBumonInfo.Code Then
            If mRowIndex = dgdBumonInfo.ActivePosition.MRow Then
                bumonCode = dgdBumonInfo.ActiveCell.Text.PadRight(3)
            Else
                bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text.PadRight(3)
            End If
        Else
            bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text.PadRight(3)
        End If

        'シートのデータに部門コードが重複している場合
        For row As Integer = 0 To dgdBumonInfo.MaxMRows - 1
            If mRowIndex <> row Then
                ' Other rows with blank codes are skipped, so several empty padding rows never
                ' count as duplicates of each other.
                If Not IsNullOrEmpty(dgdBumonInfo(row, 0, 0).Text) Then
                    If bumonCode.Equals(dgdBumonInfo(row, 0, 0).Text.PadRight(3)) Then
                        hasError = True
                        Exit For
                    End If
                End If
            End If
        Next

        '重複していない場合
        If hasError = False Then
            '部門コードの場合　かつ　等価部門レベルの場合
            bumonData = BumonView(mRowIndex)
            If Not String.Empty.Equals(bumonCode) Then
                Dim tmpBumonCode As String
                Dim tmpBumonData As M_CmmZaiKomonsakiBumonInfoRow
                'DBのデータに部門コードが重複している場合
                For index As Integer = 0 To ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Count - 1
                    tmpBumonData = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Item(index)

                    ' Rows marked Deleted are skipped; reading their fields would throw a DataRow
                    ' exception.
                    If Not DataRowState.Deleted.Equals(tmpBumonData.RowState) Then
                        '自身の行は比較対象外
                        If tmpBumonData.JimushoID.Equals(bumonData.JimushoID) Then
                            If tmpBumonData.NaibuID.Equals(bumonData.NaibuID) Then
                                If tmpBumonData.BumonNaibuID.Equals(bumonData.BumonNaibuID) Then
                                    Continue For
                                End If
                            End If
                        End If

                        tmpBumonCode = tmpBumonData.BumonCode
                        If bumonCode.Equals(tmpBumonCode) Then
                            hasError = True
                            Exit For
                        End If
                    End If
                Next
            End If
        End If

        Return hasError
    End Function

    ''' <summary>
    ''' True only for a non-empty code made of whitespace: "" gives False, "   " gives True, " 1"
    ''' gives False. As in the duplicate check, the active Code cell is read through ActiveCell.
    ''' </summary>
    Private Function IsSpaceOnlyBumonCode(ByVal mRowIndex As Integer) As Boolean
        Dim hasError As Boolean = False
        Dim bumonCode As String
        If 0.Equals(dgdBumonInfo.ActivePosition.Column) Then
            If mRowIndex = dgdBumonInfo.ActivePosition.MRow Then
                bumonCode = dgdBumonInfo.ActiveCell.Text
            Else
                bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text
            End If
        Else
            bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text
        End If

        If Not String.Empty.Equals(bumonCode) AndAlso String.Empty.Equals(bumonCode.Trim()) Then
            hasError = True
        End If
        Return hasError
    End Function

    ''' <summary>
    ''' Applies only to rows already in the table (not Detached): True when the trimmed code is
    ''' empty, so both "" and "  " give True. Detached rows always give False.
    ''' </summary>
    Private Function IsEmptyUpdateBumonCode(ByVal mRowIndex As Integer) As Boolean
        Dim hasError As Boolean = False
        Dim bumonDataRowState As DataRowState = BumonView(mRowIndex).RowState
        If Not DataRowState.Detached.Equals(bumonDataRowState) Then
            Dim bumonCode As String
            If 0.Equals(dgdBumonInfo.ActivePosition.Column) Then
                If mRowIndex = dgdBumonInfo.ActivePosition.MRow Then
                    bumonCode = dgdBumonInfo.ActiveCell.Text.Trim()
                Else
                    bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text.Trim()
                End If
            Else
                bumonCode = dgdBumonInfo(mRowIndex, ColDgdBumonInfo.Code, 0).Text.Trim()
            End If

            If String.Empty.Equals(bumonCode) Then
                hasError = True
            End If
        End If
        Return hasError
    End Function

    ''' <summary>
    ''' Treats Nothing, "" and whitespace-only text alike as empty.
    ''' </summary>
    Protected Function IsNullOrEmpty(ByVal value As String) As Boolean
        Dim res As Boolean = False
        If value Is Nothing OrElse String.Empty.Equals(value.Trim()) Then
            res = True
        End If

        Return res
    End Function

    ''' <summary>
    ''' Creates a new data row that is not yet in the table and places it in BumonView at
    ''' targetRowIndex, appending when the index is at or past the end. The row is only added to the
    ''' table later, by UpdateDatabase.
    ''' </summary>
    Protected Sub InsertBumonViewEmptyRow(ByVal targetRowIndex As Integer)
        Dim newByumonRow As M_CmmZaiKomonsakiBumonInfoRow = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
        ' Each call uses up a new id even if the row is never saved: with a maximum of 15,
        ' successive calls give 16, 17 and so on.
        maxBumonNaibuID += 1
        newByumonRow.BumonNaibuID = Me.maxBumonNaibuID

        ' 社協ID
        newByumonRow.JimushoID = UserContext.JimushoID
        ' 内部ID
        newByumonRow.NaibuID = UserContext.Komonsaki.NaibuID

        ' For kind "1" new rows get BumonLevel "0"; for every other kind they get "1".
        If "1".Equals(KyotsuhiShukeisakiBumonKbn) Then
            newByumonRow.BumonLevel = "0"
        Else
            newByumonRow.BumonLevel = "1"
        End If

        newByumonRow.KyotsuhiBumon = KyotsuhiShukeisakiBumonKbn

        'V20140220_007 ADD START
        ' 配賦額区分（0-配賦対象）
        newByumonRow.HaifuGakuKbn = "0"

        ' 事業区分（0-H）
        newByumonRow.JigyoKbn = "0"
        'V20140220_007 ADD END

        If BumonView.Count <= targetRowIndex Then
            BumonView.Add(newByumonRow)
        Else
            BumonView.Insert(targetRowIndex, newByumonRow)
        End If
     End Sub

    ''' <summary>
    ''' Writes BumonView into the grid, then pads both to the same length. With 5 departments the
    ''' grid gets 22 rows and 17 empty rows are appended to BumonView, keeping grid row i and
    ''' BumonView(i) paired.
    ''' </summary>
    Private Sub SetDataBumonSheet()
        '再表示フラグをオフにする。
        dgdBumonInfo.Redraw = False

        Dim rowCount As Integer = BumonView.Count
        Dim i As Integer

        Dim bumonData As M_CmmZaiKomonsakiBumonInfoRow

        'データ件数（BumonView.Count）が、データ一覧の最大行数（dgdBumonInfo.MaxMRows）をこえる場合には、
        '最大行数をデータ件数（BumonView.Count）とする 。
        '※下限値はDefaultRowCount（22行）
        Dim newMaxRow As Integer = DefaultRowCount
        ' The row count grows with the data but never drops below DefaultRowCount.
        If DefaultRowCount < rowCount Then
            newMaxRow = rowCount
        End If
        dgdBumonInfo.MaxMRows = newMaxRow

        ' The sheet is reinitialised after the row count is set and before values are written, all
        ' while Redraw is off so CellValueChanged ignores these writes.
        dgdBumonInfo.Controller.InitSheet()

        'データ件数分ループ
        For i = 0 To rowCount - 1
            bumonData = BumonView(i)

            dgdBumonInfo(i, ColDgdBumonInfo.Code, 0).Value = bumonData.NBumonCode
            dgdBumonInfo(i, ColDgdBumonInfo.Name, 0).Value = bumonData.NBumonName
            dgdBumonInfo(i, ColDgdBumonInfo.Furigana, 0).Value = bumonData.NFurigana
        Next

        'データシートの空白行を埋める
        If rowCount < dgdBumonInfo.MaxMRows Then
            For dataRowIndex = rowCount To dgdBumonInfo.MaxMRows - 1
                ' Each padding row consumes one new BumonNaibuID.
                InsertBumonViewEmptyRow(dataRowIndex)
            Next
        End If

        'アクティブ位置を初期化します。
        dgdBumonInfo.ActivePosition = New MPosition(0, 0, 0)
        '再表示フラグをオンにする。
        dgdBumonInfo.Redraw = True
    End Sub


    ''' <summary>
    ''' Rebuilds the linked-department grid for the active row. It clears all lines, then, if that
    ''' row's code is not blank, lists the linked entries of the row's BumonNaibuID and kind, sorted
    ''' by BumonCode, each resolved to a department's code and name.
    ''' </summary>
    Protected Sub SetDataHaifuShukeiSheet()
        '再表示フラグをオフにする。
        dgdBumonHaifuShukei.Redraw = False

        '行数をチェックする
        If Not 0.Equals(dgdBumonHaifuShukei.MaxMRows) Then
            ' Deletes from the last line upward so removing a line never shifts the index of a
            ' line still to be deleted.
            For i = dgdBumonHaifuShukei.MaxMRows - 1 To 0 Step -1
                dgdBumonHaifuShukei.Controller.DeleteLine(i)
            Next
        End If

        Dim bumonCode As String = dgdBumonInfo(dgdBumonInfo.ActivePosition.MRow, 0, 0).Text
        'シートの部門コードが空白でない場合
        If Not IsNullOrEmpty(bumonCode) Then
            ' The active grid row's BumonView entry supplies the id used to look up its linked
            ' entries.
            Dim bumonNaibuId As Integer = DirectCast(BumonView(dgdBumonInfo.ActivePosition.MRow), M_CmmZaiKomonsakiBumonInfoRow).BumonNaibuID

            Dim haifuShukeiRows() As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow = ResultData.BumonHaifuShukeiData.M_ZaiBumonHaifuShukei.Select(String.Format(
                "BumonNaibuID = '{0}' AND KyotsuhiBumon = '{1}'", bumonNaibuId, KyotsuhiShukeisakiBumonKbn), "BumonCode")

            Dim bumonRows() As M_CmmZaiKomonsakiBumonInfoRow

            For i As Integer = 0 To haifuShukeiRows.Length - 1
                dgdBumonHaifuShukei.Controller.AddLine()
                ' Each linked entry's HaihusakiBumonNaibuID is resolved against departments with
                ' BumonLevel '0' and KyotsuhiBumon '0', not against rows of the form's own kind.
                bumonRows = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                    "BumonNaibuID = '{0}' AND BumonLevel = '0' AND KyotsuhiBumon = '0' ", haifuShukeiRows(i).HaihusakiBumonNaibuID))

                ' Only the first resolved department is shown; if none matches, indexing (0)
                ' throws and the caller's Catch reports it.
                dgdBumonHaifuShukei(i, 0, 0).Text = bumonRows(0).BumonCode
                dgdBumonHaifuShukei(i, 1, 0).Text = bumonRows(0).BumonName
            Next
        End If

        '再表示フラグをオンにする。
        dgdBumonHaifuShukei.Redraw = True
    End Sub
    ''' ------------------------------------------------
    ''' <summary>
    ''' DBの更新を行います。
    ''' </summary>
    ''' <param name="isClose">True：closing処理からの呼び出し, False：closing処理以外からの呼び出し</param>
    ''' ------------------------------------------------
    Protected Sub UpdateDatabase(ByVal isClose As Boolean)
        ' Pushes ResultData to the database. Detached BumonView rows are attached first; on close
        ' every new row is added and blank-code ones are marked deleted, otherwise only new rows
        ' with a code are added. For kind "2", modified rows whose code was cleared are handled
        ' separately.
        Dim logic As ZaiBmHaifuShukeiInputBusinessLogicGW
        Dim deletedBumonList As ArrayList = New ArrayList()
        Dim bumonData As M_CmmZaiKomonsakiBumonInfoRow
        For seq As Integer = 0 To BumonView.Count - 1
            bumonData = BumonView(seq)
            ' Detached means the row came from InsertBumonViewEmptyRow and has not been added to
            ' the table yet.
            If DataRowState.Detached.Equals(bumonData.RowState) Then
                If isClose Then
                    ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(bumonData)
                    If bumonData.NBumonCode Is DBNull.Value OrElse String.Empty.Equals(bumonData.BumonCode.Trim()) Then
                        ' AcceptChanges first makes the just-added row Unchanged, so Delete marks
                        ' it Deleted instead of removing it from the table outright as it would an
                        ' Added row.
                        bumonData.AcceptChanges()
                        bumonData.Delete()
                    End If
                Else
                    If Not bumonData.NBumonCode Is DBNull.Value AndAlso Not String.Empty.Equals(bumonData.BumonCode.Trim()) Then
                        ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(bumonData)
                    End If
                End If
            End If

            '★入力部門が配賦集計先部門の場合
            If Me.KyotsuhiShukeisakiBumonKbn.Equals(NinniShukeisakiBumon) Then
                '更新データが存在する場合
                If isClose Then
                    ' Kind "2" on close: a stored row whose code was cleared is marked Deleted in
                    ' the same way.
                    If DataRowState.Modified.Equals(bumonData.RowState) Then
                        '入力マスタ部の部門コード.部門コードが欠落している場合
                        If bumonData.NBumonCode Is DBNull.Value OrElse String.Empty.Equals(bumonData.BumonCode.Trim()) Then
                            bumonData.AcceptChanges()
                            bumonData.Delete()
                        End If
                    End If
                Else
                    If DataRowState.Modified.Equals(bumonData.RowState) Then
                        '入力マスタ部の部門コード.部門コードが欠落している場合
                        If bumonData.NBumonCode Is DBNull.Value OrElse String.Empty.Equals(bumonData.BumonCode.Trim()) Then
                            ' Kind "2" outside closing: the cleared row has its changes accepted
                            ' and is collected in deletedBumonList, which is processed after the
                            ' save.
                            bumonData.AcceptChanges()
                            deletedBumonList.Add(bumonData)

                        End If

                    End If
                End If
            End If
        Next

        'V20130802_016 ADD START
        If Me.KyotsuhiShukeisakiBumonKbn.Equals(KyotsuhiBumon) AndAlso isUpdate Then
            ' For kind "1", any edit since the last save sets these four fields of the first
            ' basic-info row to HaifuKeisanSetTsukisu (1).
            ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKbn = HaifuKeisanSetTsukisu
            ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKessanNashiKbn = HaifuKeisanSetTsukisu
            ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKbn = HaifuKeisanSetTsukisu
            ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKessanNashiKbn = HaifuKeisanSetTsukisu

        End If
        'V20130802_016 ADD END

        Try
            ' The Finally only drops the reference; if SetData throws, the exception goes to the
            ' caller and the AcceptChanges and snapshot refresh below are skipped, so row states
            ' stay as they were.
            logic = New ZaiBmHaifuShukeiInputBusinessLogicGW()
            logic.SetData(Me.UserContext, Me.KyotsuhiShukeisakiBumonKbn, Me.ResultData)
        Finally
            logic = Nothing
        End Try

        'V20130805_011 ADD START
        ' データベースの更新が成功した場合のみ、マスターアップデートマネージャーテーブルを更新
        If KyotsuhiShukeisakiBumonKbn = KyotsuhiBumon AndAlso ZaiFwUIUtil.IsMultiUserEnable Then
            ' Reached only after SetData returned, and only for kind "1" when multi-user mode is
            ' on.
            Call New ZaiFwCommonLogicGW().SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.KyotsuhiBumon)
        End If
        'V20130805_011 ADD END

        Me.ResultData.BumonInfo.AcceptChanges()
        ' The snapshot is refreshed to match what was just saved, and isUpdate is cleared below
        ' for the same reason.
        Me.ResultData.BumonDataLoad = CType(ResultData.BumonInfo.Copy(), CmmZaiKomonsakiBumonInfoData)
        Me.isUpdate = False

        'V20121112_003 ADD START
        If 0 < deletedBumonList.Count Then

            ' Rows collected for kind "2" get NBumonCode set to Nothing only after the table's
            ' changes have been accepted.
            For Each bumonList As M_CmmZaiKomonsakiBumonInfoRow In deletedBumonList
                bumonList.NBumonCode = Nothing
            Next
        End If
        'V20121112_003 ADD END
    End Sub

    ''' <summary>
    ''' Turns F6 to F8 and their captions on or off together; past-year mode forces them off
    ''' whatever is requested.
    ''' </summary>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        '★過年度処理モード
        If IsPastNoEdit Then
            '非活性化に設定
            isEnabled = False
        End If

        Me.uclBaseFunction.F6Enabled = isEnabled
        Me.uclBaseFunction.F7Enabled = isEnabled
        Me.uclBaseFunction.F8Enabled = isEnabled

        If isEnabled Then
            Me.uclBaseFunction.F6KeyText = "行追加"
            Me.uclBaseFunction.F7KeyText = "行挿入"
            Me.uclBaseFunction.F8KeyText = "行削除"
        Else
            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F8KeyText = String.Empty
        End If
    End Sub


    ''' ------------------------------------------------
    ''' <summary>
    ''' 特殊キーが押下された時の処理を行います。
    ''' </summary>
    ''' <param name="keyData">キーデータ</param>
    ''' <returns></returns>
    ''' ------------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Only while the confirm button has focus: Shift+Tab or Shift+Enter returns to the last
        ' row's Shukeisaki cell, Tab returns to the first cell, and Enter closes the form. Other
        ' keys and other controls go to the base handling.
        Try
            If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                Select Case keyData
                    '★shift + Tab、shift + Enterキー
                    Case Keys.Shift Or Keys.Back Or Keys.LButton
                        'シート後尾位置
                        dgdBumonInfo.ActivePosition = New MPosition(dgdBumonInfo.MaxMRows - 1, ColDgdBumonInfo.Shukeisaki, 0)
                        dgdBumonInfo.Focus()
                        Return True
                    Case Keys.Shift Or Keys.Back Or Keys.LButton Or Keys.MButton
                        'シート後尾位置
                        dgdBumonInfo.ActivePosition = New MPosition(dgdBumonInfo.MaxMRows - 1, ColDgdBumonInfo.Shukeisaki, 0)
                        dgdBumonInfo.Focus()
                        Return True
                    Case Keys.Tab
                        'シート先頭位置
                        dgdBumonInfo.ActivePosition = New MPosition(0, 0, 0)
                        dgdBumonInfo.Focus()
                        Return True
                    Case Keys.Return
                        Me.Close()
                        Return True
                End Select
            End If

            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' Each wheel event scrolls by exactly one row whatever the size of Delta, stopping at row 0
    ''' and at the last row.
    ''' </summary>
    Private Sub dgdBumonInfo_MouseWheel(sender As Object, e As MouseEventArgs) Handles dgdBumonInfo.MouseWheel
        Try
            If e.Delta < 0 Then
                'マウスホイールをダウン
                If dgdBumonInfo.TopLeft.MRow.Equals(dgdBumonInfo.MaxMRows - 1) Then
                    Return
                End If
                dgdBumonInfo.TopLeft = New MPosition(dgdBumonInfo.TopLeft.MRow + 1, 0, 0)
            Else
                'マウスホイールをアップ
                If dgdBumonInfo.TopLeft.MRow.Equals(0) Then
                    Return
                End If
                dgdBumonInfo.TopLeft = New MPosition(dgdBumonInfo.TopLeft.MRow - 1, 0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub


    ''' <summary>
    ''' Computes the next cell for Enter/Tab or Shift+Tab/Shift+Enter, wrapping at row ends: from
    ''' row 2, column 3, Enter moves to row 3, column 0, and from row 2, column 0, Shift+Tab moves
    ''' to row 1, column 3. The callers handle the first and last cells themselves, so the row stays
    ''' in range.
    ''' </summary>
    Private Sub MoveFocus(ByVal e As KeyEventArgs)
        Dim col As Integer = dgdBumonInfo.ActivePosition.Column
        Dim mRow As Integer = dgdBumonInfo.ActivePosition.MRow

        Select Case e.KeyData
            Case Keys.Shift Or Keys.Back Or Keys.LButton,
                 Keys.Shift Or Keys.Back Or Keys.LButton Or Keys.MButton
                If 0 < col Then
                    col -= 1
                Else
                    col = ColDgdBumonInfo.Shukeisaki
                    mRow -= 1
                End If
            Case Keys.Return, Keys.Tab
                If col < ColDgdBumonInfo.Shukeisaki Then
                    col += 1
                Else
                    col = ColDgdBumonInfo.Code
                    mRow += 1
                End If
        End Select

        dgdBumonInfo.ActivePosition = New MPosition(mRow, col, 0)
        dgdBumonInfo.Focus()
    End Sub
    ''' ------------------------------------------------
    ''' <summary>
    ''' 集計元部門一覧シート
    ''' </summary>
    ''' <param name="activeRow">行インデックス</param>
    ''' ------------------------------------------------
    Private Sub ShukeiSheetView(ByVal activeRow As Integer)
        If HasErrorOnRow() Then
            Me.dgdBumonInfo.KeyAction(MKeyAction.GoToNextPage)
            Return
        End If

        Dim bumonInfo As M_CmmZaiKomonsakiBumonInfoRow = BumonView(activeRow)

        Using shukeiBumonDialog As frmZaiBmHaifuShukeiSettei = New frmZaiBmHaifuShukeiSettei()
            shukeiBumonDialog.HaifuShukeiBumonNaibuID = bumonInfo.BumonNaibuID
            shukeiBumonDialog.HaifuShukeiBumonCode = bumonInfo.BumonCode
            shukeiBumonDialog.HaifuShukeiBumonName = bumonInfo.BumonName

            ' Kind "1" opens the dialog as BumonType.Haifu and kind "2" as BumonType.Shukei; any
            ' other kind leaves that property unset.
            Select Case Me.KyotsuhiShukeisakiBumonKbn
                Case KyotsuhiBumon
                    shukeiBumonDialog.HaifuShukeiBumonkbn = frmZaiBmHaifuShukeiSettei.BumonType.Haifu

                Case NinniShukeisakiBumon
                    shukeiBumonDialog.HaifuShukeiBumonkbn = frmZaiBmHaifuShukeiSettei.BumonType.Shukei
            End Select

            Dim dialogret As System.Windows.Forms.DialogResult = FormController.Instance.ShowDialog(shukeiBumonDialog, Me)

            Dim selectBumonData As CmmZaiKomonsakiBumonInfoData

            If DialogResult.OK.Equals(dialogret) Then
                ' On OK the data is reloaded to pick up the dialog's saved links, but the current
                ' BumonInfo, which holds unsaved grid edits and owns the BumonView rows, is kept
                ' aside and put back. BumonDataLoad, however, now holds a copy of the reloaded
                ' table.
                selectBumonData = ResultData.BumonInfo
                Me.GetResultData()
                ResultData.BumonInfo = selectBumonData
                Me.SetDataHaifuShukeiSheet()
                ' Marks the data as changed so the next UpdateDatabase applies the kind "1"
                ' basic-info settings.
                isUpdate = True
            End If
        End Using
    End Sub

#End Region

End Class
