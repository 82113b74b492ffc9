' Lets the user edit, one common-cost department at a time, how each account's amount is
' allocated: either as percentages to destination departments, or as a list of specified accounts.
' LoadDatabase fetches a single ResultData dataset through the service gateway. Validating the
' department code fills the sheet from that dataset through SetColumnHeaderHaifusakiBumon and
' SetDataShtBumonHaifuritsu, and switching to another department first writes the old sheet back
' with UpdateDataSet. Saving on close or on F9 runs the 100 percent check, then UpdateDataSet,
' then UpdateDatabase, which sends the whole dataset through SetData. Sheet events, the account
' guide and the function keys share flags such as isFuncKeyDown, atamadashiFlg and isUpdate to
' steer cursor movement, checks and saving.
Option Explicit On
Option Infer Off

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' The sheet layout rests on fixed indices: column 0 is the account code, 1 the name, 2 the
''' allocation basis combo, and columns from 3 on are detail cells. Header row 2 holds the
''' destination department codes, and many methods use the literals 2 and 3 rather than ColumnIndex.
''' A row's behaviour is chosen by exact text comparison of its basis cell with HaifuKijun1 or
''' HaifuKijun4, so those constants must match the entries SetHaifuKijunList builds, full-width
''' colon included.
''' </summary>
Public Class frmZaiBmHaifuritsuInput
    Inherits frmZaiFwFormBase

#Region "定数"
    ''' <summary>
    ''' 配賦基準(1:配賦率指定)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifuKijun1 As String = "1：配賦率指定"
    ''' <summary>
    ''' 配賦基準(4:指定科目比率)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifuKijun4 As String = "4：指定科目比率"

    ''' <summary>
    ''' 発生額フラグ(発生)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifuGakuKbnIsGeneration As String = "0"
    ''' <summary>
    ''' 発生額フラグ(累計)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifuGakuKbnIsAccumulated As String = "1"
    ''' <summary>
    ''' 行インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ZeroGyo As Integer = 0

    ''' <summary>
    ''' 行の高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const RowHeight As Integer = 20

    ''' <summary>
    ''' 配賦基準設定-月数
    ''' </summary>
    ''' <remarks>常に１、変数にする場合、コード修正必要</remarks>
    Private Const HaifuKeisanSetTsukisu As Integer = 1
#End Region

#Region "列挙型"
    ''' <summary>
    ''' 列インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ColumnIndex As Integer
        ''' <summary>
        ''' 科目コード(A列目)
        ''' </summary>
        ''' <remarks></remarks>
        KamokuCode = 0

        ''' <summary>
        ''' 科目名称(B列目)
        ''' </summary>
        ''' <remarks></remarks>
        Kamoku = 1

        ''' <summary>
        ''' 配賦基準(C列目)
        ''' </summary>
        ''' <remarks></remarks>
        HaifuKijun = 2

        ''' <summary>
        ''' 明細(D列目)
        ''' </summary>
        ''' <remarks></remarks>
        Details = 3
    End Enum
    ''' <summary>
    ''' 行インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum RowIndex As Integer
        ''' <summary>
        ''' 配賦先共通費部門コード
        ''' </summary>
        ''' <remarks></remarks>
        HaifusakiBumonCode = 2
    End Enum
#End Region

#Region "フィールド"
    ''' <summary>
    ''' 変更前科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeKamokuCode As String
    ''' <summary>
    ''' 変更前部門コード
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BeforeBumonCode As String
    ''' <summary>
    ''' 配賦基準リスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HaifuKijunList As ArrayList
    ''' <summary>
    ''' 実績結果データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBmHaifuritsuInputResultData As ZaiBmHaifuritsuInputResultData
    ''' <summary>
    ''' エラー有無フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isErrExist As Boolean = False

    ''' <summary>
    ''' 配賦基準コンボセル使用中フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isComboCellUsed As Boolean = False

    ''' <summary>
    ''' 更新フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isUpdate As Boolean = False

    ''' <summary>
    ''' 科目ガイド検索用のIMEハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler

    ''' <summary>
    ''' ファンクションキーが押されたかを表すフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isFuncKeyDown As Boolean = False

    ''' <summary>
    ''' 頭出し科目コードのガイド選択フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private atamadashiFlg As Boolean = False

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 変更前科目コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property BeforeKamokuCode() As String
        Get
            Return Me.m_BeforeKamokuCode
        End Get
        Set(ByVal value As String)
            Me.m_BeforeKamokuCode = value
        End Set
    End Property

    ''' <summary>
    ''' 変更前部門コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property BeforeBumonCode() As String
        Get
            ' Set when the department code box is entered and read by uclBumonCode_Validated,
            ' which flushes the sheet into the dataset under this old code before loading the new
            ' one; it is moved to the new code only when a different non-blank code is validated.
            Return Me.m_BeforeBumonCode
        End Get
        Set(ByVal value As String)
            Me.m_BeforeBumonCode = value
        End Set
    End Property

    ''' <summary>
    ''' 配賦基準リスト
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property HaifuKijunList() As ArrayList
        Get
            ' Built once from the KbnNameInfo rows and kept until the form closes. A row's
            ' position in this list is what UpdateHaifuKijun saves as HaifuKijunCode and what
            ' SetDataShtBumonHaifuritsu indexes with when reloading, so the row order must stay
            ' the same between a save and a load.
            Return Me.m_HaifuKijunList
        End Get
        Set(ByVal value As ArrayList)
            Me.m_HaifuKijunList = value
        End Set
    End Property

    ''' <summary>
    ''' 実績結果データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property ResultData() As ZaiBmHaifuritsuInputResultData
        Get
            ' Holds every table the screen reads and writes; LoadDatabase replaces it wholesale,
            ' and all edits go into it before UpdateDatabase sends it through the gateway.
            Return Me.m_ZaiBmHaifuritsuInputResultData
        End Get
        Set(ByVal value As ZaiBmHaifuritsuInputResultData)
            Me.m_ZaiBmHaifuritsuInputResultData = value
        End Set
    End Property
#End Region

#Region "イベント"

#End Region

#Region "コントロールイベント"

#Region "フォーム"
    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifuritsuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' When MyBase.IsSelfExclusive is False the whole setup, including the data load, is
            ' skipped.
            If Not MyBase.IsSelfExclusive Then
                Return
            End If

            '漢字変換用Handlerにシートを設定
            Me.furigana = Me.shtBumonHaifuritsu.Ime

            ' The sheet's IME handler was assigned to furigana just above so Furigana_ResultString
            ' receives readings typed in a cell; Shift+F2/F3 and the sheet controls start disabled
            ' until a department code is edited or a department is loaded.
            SetEnableFunction(False)
            'シートのコントロール初期化
            SetEnableControl(False)
            ' Built-in Enter and Tab movement is turned off because shtBumonHaifuritsu_KeyDown
            ' turns those keys into KeyAction Left or Right, and the LeaveCell handler then picks
            ' the target cell.
            Me.shtBumonHaifuritsu.Controller.IsFocusMoveOnEnter = False
            Me.shtBumonHaifuritsu.Controller.IsMoveOnTab = False

            ' Every later lookup, including validation of the department code, reads the
            ' ResultData loaded here.
            LoadDatabase()

            '科目ガイドマスタ(科目ガイド)の初期化処理
            Me.guiKamokuGuide.InitializeGuide()

            '過去に編集不可で起動した場合
            If Me.IsPastNoEdit Then
                ' In read-only mode the sheet and the amount-type radio group are locked and F8 is
                ' hidden; GetKamokuIMEMode and GetIMEModeOff also return Disable, and the sheet
                ' Enter handler does not re-enable F8.
                Me.shtBumonHaifuritsu.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
                Me.shtBumonHaifuritsu.ImeMode = Windows.Forms.ImeMode.Disable
                Zai.Fw.UI.ZaiFwUIUtil.SetPastNoEdit(Me.gpbHaifuGakuKbn, Nothing)

                '機能キー制御(登録済み)
                Me.uclBaseFunction.F8Enabled = False
                Me.uclBaseFunction.F8KeyText = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージング処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifuritsuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' As in the load handler, nothing is checked or saved when MyBase.IsSelfExclusive is
            ' False.
            If Not MyBase.IsSelfExclusive Then
                Return
            End If

            '部門コードがエラーのときは閉じない
            If uclBumonCode.IsError Then
                ' A department code in error keeps the form open before any save is attempted.
                e.Cancel = True
                Return
            End If

            'AllClose時用 Canncel処理
            Me.shtBumonHaifuritsu.Redraw = False
            ' If the cell to the left of the active cell is blank, the active cell's text and
            ' value are cleared before the checks, so that value is not written.
            If 0 < Me.shtBumonHaifuritsu.MaxRows Then
                If Not Me.shtBumonHaifuritsu.ActivePosition.IsEmpty Then
                    If String.Empty.Equals(Me.shtBumonHaifuritsu(CInt(Me.shtBumonHaifuritsu.ActivePosition.Column) - 1, CInt(Me.shtBumonHaifuritsu.ActivePosition.Row)).Text.Trim) Then
                        Me.shtBumonHaifuritsu.ActiveCell.Text = String.Empty
                        Me.shtBumonHaifuritsu.ActiveCell.Value = Nothing
                    End If
                End If
            End If
            Me.shtBumonHaifuritsu.Redraw = True

            ' e.Cancel can already be True when this point is reached; then nothing is saved and
            ' the account guide is shown again so the pending entry can be finished.
            If e.Cancel Then
                'ガイドを表示
                If Not Me.guiKamokuGuide.IsShowGuide() Then
                    Me.guiKamokuGuide.DisplayGuide()
                    Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetKamokuIMEMode()
                End If
            Else
                '配賦率合計100%チェック
                If Not Me.IsHaifuritsuGoukei100PercentAllRow() Then
                    ' A basis-1 row whose percentages do not total 100 keeps the form open;
                    ' IsHaifuritsuGoukei100PercentAllRow has already shown the message and moved
                    ' the cursor to that row.
                    e.Cancel = True
                Else
                    ' The sheet is written into ResultData under the current department code
                    ' before the dataset is sent, because UpdateDatabase only sends what the
                    ' dataset already holds.
                    UpdateDataSet(uclBumonCode.Text, False)
                    UpdateDatabase()
                End If
            End If

            ' The guide is removed only when the form will really close, so a cancelled close
            ' leaves it up for correction.
            If Not e.Cancel Then
                If Me.guiKamokuGuide.IsShowGuide Then
                    Me.guiKamokuGuide.DeleteGuide()
                    Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Closing時処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズイベント処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifuritsuInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Tears down the sheet controller and releases the dataset and the basis list; FormClosed
        ' only follows a Closing that was not cancelled, so any saving has already happened.
        Try
            'フォームクローズイベント
            Me.shtBumonHaifuritsu.Controller.ClearData()
            Me.shtBumonHaifuritsu.Controller.Dispose()
            Me.dgdBumonHaifuritsu = Nothing
            Me.shtBumonHaifuritsu = Nothing
            If Not m_ZaiBmHaifuritsuInputResultData Is Nothing Then
                Me.m_ZaiBmHaifuritsuInputResultData.Dispose()
            End If
            Me.m_ZaiBmHaifuritsuInputResultData = Nothing
            Me.furigana = Nothing
            Me.m_HaifuKijunList = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門別配賦率登録・訂正画面のクローズ処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "機能キー"
    ''' <summary>
    ''' F8機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            Dim activePos As GrapeCity.Win.ElTabelle.Position = Me.shtBumonHaifuritsu.ActivePosition
            Dim activeRowIndex As Integer = activePos.Row
            Dim activeColumnIndex As Integer
            Dim newIndex As Integer
            ' Row 0 has no row above it to copy from, so F8 does nothing there.
            If Me.ZeroGyo < activeRowIndex Then
                activeColumnIndex = CInt(activePos.Column)
                newIndex = CInt(activePos.Row - 1)
                ' isFuncKeyDown makes CheckInputKamokuCode pass at once while CopyLine rewrites
                ' cells, so the copied account codes do not raise errors mid-copy.
                Me.isFuncKeyDown = True
                ' The active row's own account code and name are saved first because CopyLine
                ' overwrites the whole row with the row above; only the basis and detail cells
                ' should come from the copy.
                Dim kamokuCode As Integer = NullReplace.NInt(Me.shtBumonHaifuritsu(CInt(ColumnIndex.KamokuCode), activeRowIndex).Text)
                Dim kamoku As String = Me.shtBumonHaifuritsu(CInt(ColumnIndex.Kamoku), activeRowIndex).Text

                ' Redraw is off during the copy, so shtBumonHaifuritsu_ValueChanged does not set
                ' isUpdate for these writes.
                Me.shtBumonHaifuritsu.Redraw = False
                '前行を複写
                Me.shtBumonHaifuritsu.Controller.CopyLine(newIndex, activeRowIndex) '0始まりであるため位置を指定して良い
                '科目コード
                Me.shtBumonHaifuritsu(CInt(ColumnIndex.KamokuCode), activeRowIndex).Text = kamokuCode.ToString
                ' The restored key cells get the fixed lavender background (220, 210, 255).
                Me.shtBumonHaifuritsu(CInt(ColumnIndex.KamokuCode), activeRowIndex).BackColor = Color.FromArgb(220, 210, 255)
                '科目名称
                Me.shtBumonHaifuritsu(CInt(ColumnIndex.Kamoku), activeRowIndex).Text = kamoku
                Me.shtBumonHaifuritsu(CInt(ColumnIndex.Kamoku), activeRowIndex).BackColor = Color.FromArgb(220, 210, 255)
                Me.shtBumonHaifuritsu.Redraw = True

                '次行にカーソルを移動
                If activeRowIndex < Me.shtBumonHaifuritsu.MaxRows - 1 Then
                    ' After the copy the cursor moves to the basis column of the next row; on the
                    ' last row it stays where it is.
                    Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), activeRowIndex + 1)
                End If

                'ガイドを非表示にする
                If Me.guiKamokuGuide.IsShowGuide Then
                    ' A guide left open from a specified-account cell is closed, and the IME and
                    ' Shift keys are reset, matching what LeaveCell does for such cells.
                    Me.guiKamokuGuide.DeleteGuide()
                    Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff()
                    Me.SetEnableFunction(False)

                End If
                ' Account checks resume only after all rewriting is done; an exception before this
                ' point leaves the flag set.
                Me.isFuncKeyDown = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行複写処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' Validate runs validation on the active control first, so a failing department code
            ' or sheet check stops F9 before anything is saved.
            If Not Me.Validate() Then Return

            'AllClose時用 Canncel処理
            Me.shtBumonHaifuritsu.Redraw = False
            ' Same blank-neighbour clearing as in the Closing handler, done before the checks
            ' below read the active cell.
            If 0 < Me.shtBumonHaifuritsu.MaxRows Then
                If Not Me.shtBumonHaifuritsu.ActivePosition.IsEmpty Then
                    If String.Empty.Equals(Me.shtBumonHaifuritsu(CInt(Me.shtBumonHaifuritsu.ActivePosition.Column) - 1, CInt(Me.shtBumonHaifuritsu.ActivePosition.Row)).Text.Trim) Then
                        Me.shtBumonHaifuritsu.ActiveCell.Text = String.Empty
                        Me.shtBumonHaifuritsu.ActiveCell.Value = Nothing
                    End If
                End If
            End If
            Me.shtBumonHaifuritsu.Redraw = True

            ' isNotOutput gathers the two blocking checks: a bad specified-account code in the
            ' active cell, or any basis-1 row whose rates do not total 100.
            Dim isNotOutput As Boolean = False


            '指定科目の入力チェック
            If CheckInputKamokuCode() Then
                ' The account check has already shown its message; the guide is reopened so a
                ' valid code can be picked.
                isNotOutput = True
                If Not Me.guiKamokuGuide.IsShowGuide Then
                    Me.guiKamokuGuide.DisplayGuide()
                    Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetKamokuIMEMode()
                End If
            Else
                '配賦率合計100%チェック
                If Not Me.IsHaifuritsuGoukei100PercentAllRow Then
                    isNotOutput = True
                End If
            End If

            ' Only when both checks pass is the sheet saved, the output instruction form opened
            ' modally, and the data reloaded with LoadDatabase afterwards.
            If Not isNotOutput Then
                UpdateDataSet(uclBumonCode.Text, False)
                UpdateDatabase()

                '配賦率一覧表出力指示画面を開く
                Using inputForm As New frmZaiBmHaifuritsuOutput
                    ' A blank department code leaves the output form's BumonCode unset.
                    If Not String.Empty.Equals(uclBumonCode.Text.Trim) Then
                        inputForm.BumonCode = uclBumonCode.Text
                    End If
                    '一覧表出力指示登録・訂正画面を開く
                    FormController.Instance().ShowDialog(inputForm, Me, Nothing)
                End Using

                '再表示
                LoadDatabase()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門別配賦率一覧表出力指示画面呼出処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus; closing happens when the confirm button is clicked.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンへのフォーカス移動処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F11機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            ' F11 jumps to the account search box that SearchAtamaDashiKamokuCode reads.
            Me.uclAtamadashiKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード欄へのフォーカス移動処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' F12機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' No saving happens here; checks and save belong to the Closing handler.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F2機能キーを押した際の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Shift+F2 pages the department, search and account guides only while
            ' SetEnableFunction has enabled it, that is while the code box, the search box or a
            ' specified-account cell has focus.
            If Not Me.uclBaseFunction.SF2Enabled Then
                Exit Sub
            End If

            Me.uclBumonCode.PageScroll(True)
            Me.uclAtamadashiKamokuCode.PageScroll(True)
            Me.guiKamokuGuide.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F3機能キーを押した際の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            ' Shift+F3 has the same gate and pages the three guides the other way.
            If Not Me.uclBaseFunction.SF3Enabled Then
                Exit Sub
            End If

            Me.uclBumonCode.PageScroll(False)
            Me.uclAtamadashiKamokuCode.PageScroll(False)
            Me.guiKamokuGuide.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F6機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Shift+F6 and Shift+F7 page the sheet itself and are not gated.
            Me.shtBumonHaifuritsu.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F7機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Me.shtBumonHaifuritsu.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行後退処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F12機能キーを押した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance().AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "部門コード"

    ''' <summary>
    ''' 部門コードで編集状態になった時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclBumonCode.Enter
        Try
            ' The code at focus time is remembered so uclBumonCode_Validated can write the sheet
            ' back under it if a different department is typed.
            Me.BeforeBumonCode = Me.uclBumonCode.Text

            '機能キー制御
            Me.SetEnableFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("共通費部門コードが編集状態になった時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 共通費部門コードの値が変わる時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_TextChanging(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCode.GotFocus
        Try
            ' Runs when the code box gets focus, despite the handler name. A failing basis-1 row
            ' shows the 100 percent error and moves the cursor back to that row; the Exit Sub adds
            ' nothing further.
            If Not Me.IsHaifuritsuGoukei100PercentAllRow Then
                Exit Sub
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("共通費部門コードの値変更時処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 共通費部門コードの値が変わった時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks>検証処理を行った結果、入力が正しいと判定された後で発生するイベント</remarks>
    Private Sub uclBumonCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclBumonCode.Validated
        ' Order: write back the previous department, then either clear the screen for a blank or
        ' unknown code, or load the new department's headers, rows and amount type.
        Try
            '画面再表示
            Me.Refresh()
            ' A progress display is shown and redraw suspended while rows load; the Finally block
            ' restores both, even on the early Exit Sub.
            ShowProgress()
            Me.shtBumonHaifuritsu.Redraw = False

            'Sheetの内容をデータセットに反映（DBの更新は行わない）
            If Not String.Empty.Equals(BeforeBumonCode) Then
                ' The old department's edits go into the dataset only, with a repaint every 100
                ' rows since isRefresh is True; nothing reaches the database until Closing or F9.
                UpdateDataSet(BeforeBumonCode, True)
            End If

            Dim targetBumonCode As String = uclBumonCode.Text

            ' A blank code clears the name and disables and empties the sheet.
            ' SetEnableControl(False) disables the sheet before resetting the radio, so that reset
            ' writes to no department.
            If String.Empty.Equals(targetBumonCode.Trim) Then
                Me.lblBumonName.Text = String.Empty

                'コントロールをクリア、使用不能にする
                SetEnableControl(False)
                ClearColumnHeaderHaifusakiBumon()
                Exit Sub
            Else
                ' Validating the same code again keeps the sheet as it is; only a different code
                ' reloads.
                If Not Me.BeforeBumonCode.Equals(targetBumonCode) Then

                    ' Only departments flagged KyotsuhiBumon = '1' are accepted; any other code
                    ' empties the screen the same way a blank code does.
                    Dim rows() As DataRow = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}' AND KyotsuhiBumon ='1'", targetBumonCode))

                    If rows.Length = 0 Then
                        Me.lblBumonName.Text = String.Empty
                        'コントロールをクリア、使用不能にする
                        SetEnableControl(False)
                        ClearColumnHeaderHaifusakiBumon()
                    Else
                        ' The first matching department row is used.
                        Dim BumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = DirectCast(rows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

                        ' 部門名称
                        Me.lblBumonName.Text = BumonRow.BumonName


                        '列ヘッダーとシートの表示
                        SetColumnHeaderHaifusakiBumon(BumonRow.BumonNaibuID)
                        ' Headers must be set before the rows, because SetDataShtBumonHaifuritsu
                        ' and SetInputFormatCell decide which rate cells are enabled from the
                        ' header captions.
                        SetDataShtBumonHaifuritsu(BumonRow.BumonNaibuID)
                        '発生額フラグ

                        If HaifuGakuKbnIsGeneration.Equals(BumonRow.HaifuGakuKbn) Then
                            '発生 
                            Me.optHaifuGakuKbn0.Checked = True
                            ' SetDataShtBumonHaifuritsu has just enabled the sheet, so a change of
                            ' radio state here fires UpdateHaifuGakuKbn, which writes the same
                            ' value back and sets isUpdate.
                            Me.optHaifuGakuKbn1.Checked = False
                        Else
                            '累計  
                            Me.optHaifuGakuKbn0.Checked = False
                            ' Any HaifuGakuKbn other than "0", including an empty value, selects
                            ' the accumulated option.
                            Me.optHaifuGakuKbn1.Checked = True
                        End If
                    End If

                    '変更前部門コードを更新する
                    Me.BeforeBumonCode = targetBumonCode
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("共通費部門コードの値変更後の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Redraw, progress display and activation are restored on every path, including
            ' exceptions and the blank-code exit.
            Me.shtBumonHaifuritsu.Redraw = True
            CloseProgress()
            Me.Activate()
        End Try
    End Sub

    ''' <summary>
    ''' 共通費部門コードオンフォーカスアウト時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCode.Leave
        Try
            ' Shift+F2/F3 serve the guides only, so they are turned off when the code box loses
            ' focus.
            Me.SetEnableFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("共通費部門コードのフォーカスアウト時処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードガイドを選択した時の処理
    ''' </summary>
    ''' <param name="selectData">ガイドで選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclBumonCode.GuideSelected
        Try
            ' Picking a department moves on to the search box. If that box is still disabled
            ' because no department has loaded, focus first goes to the confirm button so the code
            ' box leaves and validates. That can enable the search box before the second Focus
            ' call.
            Me.uclAtamadashiKamokuCode.Focus()
            If Not Me.uclAtamadashiKamokuCode.Enabled Then
                Me.btnBaseAffirmation.Focus()
                Me.uclAtamadashiKamokuCode.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド選択時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカス移動キー押下時処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCode.KeyExit
        Try
            ' Up and Down arrows both move forward to the next control.
            If GrapeCity.Win.Input.ExitKeys.Down.Equals(e.Key) OrElse GrapeCity.Win.Input.ExitKeys.Up.Equals(e.Key) Then
                Me.SelectNextControl(DirectCast(sender, System.Windows.Forms.Control), True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("共通費部門コードでフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "頭だし科目コード"

    ''' <summary>
    ''' 頭だし科目コードで編集状態になった時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclAtamadashiKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Enter
        Try
            ' While isErrExist is True, entering the search box suppresses guide drawing and
            ' leaves the Shift keys off.
            If isErrExist Then
                uclAtamadashiKamokuCode.IsDrawGuideFlg = False
                Exit Sub
            End If

            '機能キー制御
            Me.SetEnableFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭だし科目コード指定が編集状態になった時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 頭だし科目コードオフフォーカスアウト時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclAtamadashiKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Leave
        Try
            ' The Shift keys are turned off again when the search box loses focus.
            Me.SetEnableFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭だし科目コード指定のフォーカスアウト時処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 頭出し科目コードでフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub uclAtamadashiKamokuCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Validated
        Try
            ' atamadashiFlg is True when the code came from the guide, where
            ' uclAtamadashiKamokuCode_GuideSelected has already searched, so the search is not
            ' repeated; the flag is cleared at the end either way.
            If Not Me.atamadashiFlg Then
                Dim frm As System.Windows.Forms.Control = Me.ActiveControl
                ' When focus went elsewhere, SearchAtamaDashiKamokuCode alone positions the sheet;
                ' when focus is already on the sheet, the found row's basis column (2) is
                ' activated again and the sheet refocused.
                If frm IsNot shtBumonHaifuritsu Then
                    Me.SearchAtamaDashiKamokuCode()
                Else
                    Dim targetRowIndex As Integer = Me.SearchAtamaDashiKamokuCode()
                    If Not targetRowIndex.Equals(-1) Then
                        Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, targetRowIndex)
                        Me.shtBumonHaifuritsu.Focus()
                    End If
                End If
            End If
            Me.atamadashiFlg = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードでフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードを選択した時の処理
    ''' </summary>
    ''' <param name="selectData">ガイドで選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclAtamadashiKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclAtamadashiKamokuCode.GuideSelected
        Try
            ' Set before searching so the Validated event that follows does not search a second
            ' time.
            Me.atamadashiFlg = True
            Dim targetRowIndex As Integer = Me.SearchAtamaDashiKamokuCode()
            If Not targetRowIndex.Equals(-1) Then
                ' Scrolling puts the found row at the top before its basis cell is activated.
                Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(Me.shtBumonHaifuritsu, New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), targetRowIndex))
                Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), targetRowIndex)
                Me.shtBumonHaifuritsu.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードを選択時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "科目ガイド"
    ''' <summary>
    ''' ガイドが終了時に行うイベント処理
    ''' </summary>
    ''' <param name="selectData">ガイドで選択されたデータ</param>
    ''' <param name="isOKClose">確定して閉じたかどうか</param>
    ''' <remarks></remarks>
    Private Sub guiKamokuGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKamokuGuide.GuideClose
        Try
            ' Whatever the outcome, the active cell's IME goes back to its off state.
            Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff()

            If isOKClose Then
                If Not Me.IsPastNoEdit Then
                    With Me.shtBumonHaifuritsu
                        ' The first column of the first selected row is the account code written
                        ' into the cell.
                        .ActiveCell.Value = CType(selectData.Tables(0).Rows(0)(0), String)

                        ' From the last detail column the cursor goes on through
                        ' ShtRowFocusChenge; otherwise it moves one cell right.
                        If .MaxColumns - 1 = .ActivePosition.Column Then
                            Me.ShtRowFocusChenge(.ActivePosition.Row)
                        Else
                            .KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Right)
                        End If
                    End With
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "シート"
    ''' <summary>
    ''' セルで何らかの処理を行ったときの処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtBumonHaifuritsu.CellNotify
        Try

            With Me.shtBumonHaifuritsu
                ' 配賦基準において
                If 2 = CInt(.ActivePosition.Column) Then

                    ' Only events in the basis column (2) matter: opening its drop-down sets
                    ' isComboCellUsed, and a chosen value triggers re-formatting of that row.
                    If GrapeCity.Win.ElTabelle.CellNotifyEvents.DropDown.Equals(e.Name) Then
                        isComboCellUsed = True

                        ' 値が選択された場合の処理
                    ElseIf GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged.Equals(e.Name) Then
                        ' Layout is suspended on the grid and the sheet while the row's cells are
                        ' rebuilt, and resumed in reverse order.
                        Me.dgdBumonHaifuritsu.SuspendLayout()
                        Me.shtBumonHaifuritsu.SuspendLayout()
                        ' The picked value is copied from the active cell into the notified
                        ' position so the sheet holds it before the row is re-formatted.
                        Me.shtBumonHaifuritsu(e.Position.Column, e.Position.Row).Value = Me.shtBumonHaifuritsu.ActiveCell.Value
                        Dim activeKijun As String = .ActiveCell.Text.Trim

                        ' SetInputFormatCell rebuilds every detail cell of the row, so changing a
                        ' row's basis discards what was entered there; for example, switching to
                        ' HaifuKijun1 sets each rate cell under a header to 0.
                        Me.SetInputFormatCell(e.Position.Row, activeKijun)
                        isComboCellUsed = False
                        Me.shtBumonHaifuritsu.ResumeLayout()
                        Me.dgdBumonHaifuritsu.ResumeLayout()
                    End If
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルで何らかの処理を行ったときの処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' セルがアクティブになった時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtBumonHaifuritsu.EnteredCell
        Try
            With Me.shtBumonHaifuritsu

                ' 配賦基準列以外の場合のみ
                If Not 2 = CInt(.ActivePosition.Column) Then

                    '配賦基準
                    Select Case .Values(CInt(ColumnIndex.HaifuKijun), .ActivePosition.Row).Text.Trim
                        ' Entering a detail cell of a specified-account row points the guide at
                        ' that cell, sets the account IME mode, enables Shift+F2/F3 and shows the
                        ' guide.
                        Case HaifuKijun4
                            '指定科目を入力する場合

                            'ガイドに座標を設定
                            Me.guiKamokuGuide.TargetWorkSheetPosition = .ActivePosition
                            Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetKamokuIMEMode()
                            Me.SetEnableFunction(True)
                            'ガイドを表示
                            Me.guiKamokuGuide.DisplayGuide()

                        Case HaifuKijun1
                            ' Rate cells take numbers only, so the IME is disabled.
                            Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                    End Select
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルがアクティブになった時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルの編集状態が終了する時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) Handles shtBumonHaifuritsu.LeaveEdit
        Try
            ' A bad or duplicate account code cancels leaving edit mode and reopens the guide so
            ' the value can be corrected in place.
            If Me.CheckInputKamokuCode Then
                e.Cancel = True

                'ガイドを表示
                If Not Me.guiKamokuGuide.IsShowGuide Then
                    Me.guiKamokuGuide.DisplayGuide()
                    Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetKamokuIMEMode()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルの編集状態終了時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートの入力確定後の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtBumonHaifuritsu.LeaveCell
        Try
            With Me.shtBumonHaifuritsu
                '配賦基準列以外の場合
                If Not 2 = CInt(.ActivePosition.Column) Then

                    '配賦基準
                    Select Case .Values(CInt(ColumnIndex.HaifuKijun), .ActivePosition.Row).Text.Trim
                        ' Leaving a specified-account cell closes the guide and turns the Shift
                        ' keys and IME off, undoing what EnteredCell set.
                        Case HaifuKijun4
                            '非表示にする（任意）
                            Me.guiKamokuGuide.DeleteGuide()


                            '機能キー制御
                            Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff
                            Me.SetEnableFunction(False)

                        ' Rate cells only need the IME reset.
                        Case HaifuKijun1

                            Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff

                        Case Else
                    End Select
                End If
            End With

            '直接カーソルの移動を行う
            ' e.CancelEditはfalse(確定)になっていることを利用する
            If e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Right Then
                ' Right and Left moves are redirected by FocusNextPosition and FocusPrevPosition,
                ' which either set e.NewPosition or cancel the move and focus another control.
                Me.FocusNextPosition(e)
            ElseIf e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Left Then
                Me.FocusPrevPosition(e)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートの入力確定後の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのキー操作を検知する処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtBumonHaifuritsu.KeyDown
        Try
            If e.Shift Then
                ' Shift+Enter and Shift+Tab move backward through KeyAction Left and are marked
                ' handled so the sheet does not act on them as well.
                If e.KeyCode = Windows.Forms.Keys.Return OrElse _
                e.KeyCode = Windows.Forms.Keys.Tab Then

                    ' 逆方向移動
                    Me.shtBumonHaifuritsu.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Left)

                    e.Handled = True

                    Exit Sub
                End If
            End If

            If Not e.Shift Then
                ' Plain Enter and Tab move forward. For Enter with no modifiers (KeyData must
                ' equal Return) while the guide is open, the guide's selection is written into the
                ' cell before moving.
                If e.KeyCode = Windows.Forms.Keys.Return OrElse _
                    e.KeyCode = Windows.Forms.Keys.Tab Then

                    ' 指定科目の場合、エンター押下かつガイドのポップアップ時に閉じる
                    If (Windows.Forms.Keys.Return.Equals(e.KeyData) AndAlso Me.guiKamokuGuide.IsShowGuide() AndAlso Not Me.IsPastNoEdit) Then
                        Me.SetEnableFunction(False)

                        ' DeleteGuide returns the selected data or Nothing; only a non-Nothing
                        ' result changes the cell, using its Code column.
                        Dim selectData As System.Data.DataSet = Me.guiKamokuGuide.DeleteGuide()
                        If selectData IsNot Nothing Then
                            Me.shtBumonHaifuritsu.ActiveCell.Text = NullReplace.NStr(selectData.Tables(0).Rows(0)("Code"))
                        End If

                    End If

                    ' 右に移動 
                    Me.shtBumonHaifuritsu.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Right)
                    e.Handled = True

                    Exit Sub
                End If
            End If

            '変換で英数に固定
            If e.KeyCode = Windows.Forms.Keys.ProcessKey Then
                With Me.shtBumonHaifuritsu
                    '配賦元科目コード
                    If 2 < CInt(.ActivePosition.Column) Then
                        ' The IME processing key on a detail cell of a specified-account row
                        ' forces half-width katakana, unless the cell is already in that mode or
                        ' Off, and the key is marked handled.
                        If HaifuKijun4 = .Values(CInt(2), .ActivePosition.Row).Text.Trim AndAlso .ActiveCell.ImeMode <> Windows.Forms.ImeMode.KatakanaHalf AndAlso .ActiveCell.ImeMode <> Windows.Forms.ImeMode.Off Then
                            If Not Me.IsPastNoEdit Then
                                .ActiveCell.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                            End If

                            e.Handled = True
                        End If
                    End If
                End With
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのフォーカス移動処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートがフォーカスを獲得した時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonHaifuritsu.Enter
        ' F8 row copy is offered only while the sheet has focus and the form is editable.
        Me.dgdBumonHaifuritsu.KeepHighlighted = True
        If Not Me.IsPastNoEdit Then
            'F8:行複写(登録済み)
            Me.uclBaseFunction.F8Enabled = True
            Me.uclBaseFunction.F8KeyText = "行複写"
        End If
    End Sub

    ''' <summary>
    ''' シートがフォーカスを失った時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtBumonHaifuritsu.Leave
        ' Leaving the sheet hides F8 and the Shift keys.
        Me.dgdBumonHaifuritsu.KeepHighlighted = False

        'F8:行複写(登録済み)
        Me.uclBaseFunction.F8Enabled = False
        Me.uclBaseFunction.F8KeyText = String.Empty

        '機能キー制御
        Me.SetEnableFunction(False)

        If Me.guiKamokuGuide.IsShowGuide Then
            ' The guide stays open only when the active cell is marked in error, so a code can
            ' still be picked for it.
            If Not Me.shtBumonHaifuritsu.Controller.IsCellError(Me.shtBumonHaifuritsu.ActivePosition) Then
                Me.guiKamokuGuide.DeleteGuide()
                Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetIMEModeOff()
                Me.SetEnableFunction(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' シートの入力を検証している時の処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles shtBumonHaifuritsu.Validating
        ' Keeps focus in the sheet while the active specified-account cell holds an unknown or
        ' duplicate code.
        If Me.CheckInputKamokuCode Then
            e.Cancel = True

            'ガイドを表示
            If Not Me.guiKamokuGuide.IsShowGuide Then
                Me.guiKamokuGuide.DisplayGuide()
                Me.shtBumonHaifuritsu.ActiveCell.ImeMode = Me.GetKamokuIMEMode()
            End If
        End If
    End Sub

    ''' <summary>
    ''' データ変更時処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonHaifuritsu.ValueChanged
        Try
            ' Programmatic fills run with Redraw False, so only edits made with redraw on mark the
            ' data as changed; isUpdate later decides whether UpdateDatabase rewrites the
            ' basic-info settings.
            If shtBumonHaifuritsu.Redraw Then
                isUpdate = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("値が変更された時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "確認ボタン"
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' A disabled confirm button never closes the form, even if Click is raised.
            If Me.btnBaseAffirmation.Enabled Then
                Me.CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "ラジオボタン"
    Private Sub optHaifuGakuKbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       optHaifuGakuKbn0.CheckedChanged
        ' Changes count only while the sheet is enabled; SetEnableControl(False) disables the
        ' sheet before resetting the radio, so that reset writes nothing.
        If Me.shtBumonHaifuritsu.Enabled Then
            Me.UpdateHaifuGakuKbn()
        End If
    End Sub

    Private Sub optHaifuGakuKbn1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       optHaifuGakuKbn1.CheckedChanged
        ' Either radio writes through UpdateHaifuGakuKbn, which reads both buttons to decide the
        ' value.
        If Me.shtBumonHaifuritsu.Enabled Then
            Me.UpdateHaifuGakuKbn()
        End If
    End Sub

#End Region

#Region "関連イベント"
    ''' <summary>
    ''' マウスでホイールを動かした時に行う処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks></remarks>
    Private Sub shtBumonHaifuritsu_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtBumonHaifuritsu.MouseWheel
        Try
            ' The wheel scrolls one row per event by moving TopLeft; with no rows there is nothing
            ' to scroll.
            If Not 0 < Me.shtBumonHaifuritsu.MaxRows Then
                Exit Sub
            End If

            ' Skipped while the basis column (2) is active.
            If 2 = CInt(Me.shtBumonHaifuritsu.ActivePosition.Column) Then
                Exit Sub
            End If

            ' A negative Delta scrolls down: with TopLeft row 5 and Delta -120 the new top row is
            ' 6. Row MaxRows − 1 is the lower limit and row 0 the upper.
            If e.Delta < 0 Then
                If Me.shtBumonHaifuritsu.TopLeft.Row.Equals(Me.shtBumonHaifuritsu.MaxRows - 1) Then
                    Exit Sub
                End If
                Me.shtBumonHaifuritsu.TopLeft = New GrapeCity.Win.ElTabelle.Position( _
                    Me.shtBumonHaifuritsu.TopLeft.Column, _
                    Me.shtBumonHaifuritsu.TopLeft.Row + 1)
            Else
                If Me.shtBumonHaifuritsu.TopLeft.Row.Equals(0) Then
                    Exit Sub
                End If
                Me.shtBumonHaifuritsu.TopLeft = New GrapeCity.Win.ElTabelle.Position( _
                    Me.shtBumonHaifuritsu.TopLeft.Column, _
                    Me.shtBumonHaifuritsu.TopLeft.Row - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "メソッド"

#Region "画面項目制御"
    ''' <summary>
    ''' シート関連コントロールの使用可能・不可の設定
    ''' </summary>
    ''' <param name="isEnable">使用可能状態を表すフラグ</param>
    ''' <remarks></remarks>
    Private Sub SetEnableControl(ByVal isEnable As Boolean)
        'コントロール初期化
        Me.uclAtamadashiKamokuCode.Enabled = isEnable
        ' The search box, the amount-type group and the sheet are enabled or disabled together.
        Me.gpbHaifuGakuKbn.Enabled = isEnable
        Me.shtBumonHaifuritsu.Enabled = isEnable

        ' 発生行(使用不可になる時に初期化)
        If Not isEnable Then
            ' Disabling also resets the radio to the first option and clears every row, so a
            ' disabled sheet shows no stale data.
            Me.optHaifuGakuKbn0.Checked = True
            'シート行の初期化
            shtBumonHaifuritsu.Controller.ClearRowsData()
        End If
    End Sub

    ''' <summary>
    ''' 機能キーの使用可能・不可の設定
    ''' </summary>
    ''' <param name="isEnable">使用可能状態を表すフラグ</param>
    ''' <remarks></remarks>
    Private Sub SetEnableFunction(ByVal isEnable As Boolean)
        ' Shift+F2/F3 and their captions change together; disabled keys get empty captions.
        With Me.uclBaseFunction
            .SF2Enabled = isEnable
            .SF3Enabled = isEnable
            If isEnable Then
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            Else
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
            End If
        End With
    End Sub
#End Region

#Region "シート情報操作"

    '''  <summary>
    '''  列ヘッダー配賦先部門情報設定処理
    '''  </summary>
    '''  <param name="bumonNaibuID">部門内部ID</param>
    ''' <remarks></remarks>
    Private Sub SetColumnHeaderHaifusakiBumon(ByVal bumonNaibuID As Integer)

        'デフォルト情報をセット
        ClearColumnHeaderHaifusakiBumon()
        ' Destination departments of the common-cost department are read sorted by BumonCode and
        ' laid into header row 2 from column 3. For example, three destination rows give codes in
        ' columns 3, 4 and 5, and column 6 onward stays blank from the clear.
        Dim haifusakiBumonRows As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow() = DirectCast(ResultData.BumonHaifuShukei.M_ZaiBumonHaifuShukei.Select(String.Format("BumonNaibuID = {0}", bumonNaibuID), "BumonCode"), ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow())

        Dim rCnt As Integer

        For rCnt = 0 To haifusakiBumonRows.Length - 1
            Me.shtBumonHaifuritsu.ColumnHeaders(rCnt + 3, 2).Caption = NullReplace.NStr(haifusakiBumonRows(rCnt)("BumonCode"))
        Next
    End Sub

    '''  <summary>
    '''  列ヘッダー配賦先部門情報クリア処理
    '''  </summary>
    '''  <remarks></remarks>
    Private Sub ClearColumnHeaderHaifusakiBumon()
        'デフォルト情報をセット
        Dim i As Integer
        ' Clears captions for the 100 detail columns from 3 to 102; a blank caption is how other
        ' methods know a column has no destination.
        For i = 0 To 99
            Me.shtBumonHaifuritsu.ColumnHeaders(i + 3, 2).Caption = String.Empty
        Next
    End Sub


    ''' <summary>
    ''' シート情報設定処理
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <remarks></remarks>
    Private Sub SetDataShtBumonHaifuritsu(ByVal bumonNaibuID As Integer)

        'シートに行数を設定 
        Me.shtBumonHaifuritsu.MaxRows = Me.ResultData.KanjoKamoku.M_ZaiKanjoKamoku.Count


        ' There is one sheet row per account in M_ZaiKanjoKamoku, in table order;
        ' SetEnableControl(True) and the row fill run only when there is at least one account.
        If 0 < Me.shtBumonHaifuritsu.MaxRows Then
            Me.shtBumonHaifuritsu.CellImeMode = Windows.Forms.ImeMode.Disable
            'セルの初期化
            Me.shtBumonHaifuritsu.Controller.InitCell()
            ' コントロールの使用可能フラグ
            Me.SetEnableControl(True)

            '1行の高さの設定
            Me.shtBumonHaifuritsu.Rows.SetAllRowsHeight(RowHeight)

            '配賦基準のコンボボックス選択候補設定
            SetHaifuKijunList()

            ' rowCount is both the loop counter and the sheet row, so sheet row i holds the i-th
            ' account row; the screen repaints before rows 100, 200 and so on.
            Dim rowCount As Integer = 0
            For Each kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In ResultData.KanjoKamoku.M_ZaiKanjoKamoku.Rows
                ' 100件毎に再描画する
                If rowCount <> 0 AndAlso rowCount Mod 100 = 0 Then
                    Me.Refresh()
                End If

                ' 科目
                Me.shtBumonHaifuritsu(ColumnIndex.KamokuCode, rowCount).Value = kamokuRow.NKamokuCode
                Me.shtBumonHaifuritsu(ColumnIndex.Kamoku, rowCount).Value = kamokuRow.NKamokuName

                '配賦基準
                Dim haifuKijun As ZaiHaifuKijunData.M_ZaiHaifuKijunRow = ResultData.HaifuKijun.M_ZaiHaifuKijun.FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuID( _
                    MyBase.UserContext.JimushoID, _
                    MyBase.UserContext.Komonsaki.NaibuID, _
                    bumonNaibuID, _
                    kamokuRow.KamokuNaibuID)
                ' Accounts without a saved basis show the list's first entry; otherwise the saved
                ' HaifuKijunCode is used as a list position.
                If haifuKijun Is Nothing Then
                    Me.shtBumonHaifuritsu(ColumnIndex.HaifuKijun, rowCount).Value = Me.HaifuKijunList(0)
                Else
                    Me.shtBumonHaifuritsu(ColumnIndex.HaifuKijun, rowCount).Value = Me.HaifuKijunList(NullReplace.NInt(haifuKijun.HaifuKijunCode))
                End If

                ' The displayed basis text drives both formatting and what is loaded next.
                ' SetInputFormatCell resets the detail cells, so saved values must be written
                ' after it.
                Dim activeKijun As String = Me.shtBumonHaifuritsu(ColumnIndex.HaifuKijun, rowCount).Text.Trim
                SetInputFormatCell(rowCount, activeKijun)

                '配賦率
                If HaifuKijun1.Equals(activeKijun) Then
                    Dim sheetColumnIndex As Integer
                    Dim bumonCodeText As String
                    Dim haifusakiBumonRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                    Dim haifusakiBumonNaibuID As Integer

                    ' For basis-1 rows, each column with a destination header is mapped back to
                    ' its department's internal ID by code, and any saved rate is shown; missing
                    ' rates stay at the 0 that SetInputFormatCell put there.
                    For sheetColumnIndex = 3 To Me.shtBumonHaifuritsu.MaxColumns - 1
                        bumonCodeText = Me.shtBumonHaifuritsu.ColumnHeaders(sheetColumnIndex, 2).Caption
                        If Not String.Empty.Equals(bumonCodeText) Then

                            ' The first department row with that code is used; the header code is
                            ' expected to exist in BumonInfo.
                            haifusakiBumonRows = DirectCast(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", bumonCodeText)), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                            haifusakiBumonNaibuID = haifusakiBumonRows(0).BumonNaibuID

                            '配賦率:データが有る場合
                            Dim bumonHaifuritsuRow As ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow = ResultData.BumonHaifuritsu.M_ZaiBumonHaifuritsu.FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuIDHaihusakiBumonNaibuID( _
                                UserContext.JimushoID, _
                                UserContext.Komonsaki.NaibuID, _
                                bumonNaibuID, _
                                kamokuRow.KamokuNaibuID, _
                                haifusakiBumonNaibuID)
                            If Not bumonHaifuritsuRow Is Nothing Then
                                ' The stored rate goes through Math.Multiply with 100 for display,
                                ' the counterpart of the Math.Divide by 100 in UpdateDataSet, so
                                ' the sheet shows values in the 0–100 range of the number editor.
                                Me.shtBumonHaifuritsu(sheetColumnIndex, rowCount).Text = Math.Multiply(bumonHaifuritsuRow.Haifuritsu, 100, 10)
                            End If
                        End If
                    Next
                ElseIf HaifuKijun4.Equals(activeKijun) Then
                    '配賦元科目:

                    'シートのカラムインデックス
                    Dim sheftColumnIndex As Integer = 3  '(明細(D列目)から展開)

                    Dim sanshutsuKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

                    ' For basis-4 rows, the saved source accounts are placed left to right from
                    ' column 3 in the order Select returns them, each turned from internal ID back
                    ' into an account code through the guide data.
                    For Each haifuritsuSanshutsuKamokuRow As ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow In ResultData.HaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1}", bumonNaibuID, kamokuRow.KamokuNaibuID))

                        sanshutsuKamokuRow = Me.guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID( _
                            UserContext.JimushoID, _
                            UserContext.Komonsaki.NaibuID, _
                            haifuritsuSanshutsuKamokuRow.SanshutsuKamokuNaibuID)
                        Me.shtBumonHaifuritsu(sheftColumnIndex, rowCount).Text = sanshutsuKamokuRow.KamokuCode.ToString
                        sheftColumnIndex += 1
                    Next
                End If
                rowCount += 1
            Next

        End If
    End Sub

    ''' <summary>
    ''' 配賦基準、明細コンボボックス選択候補設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHaifuKijunList()
        Dim editor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor

        ' The list is built only on the first call; the combo editor is rebuilt every time and
        ' installed on the whole basis column.
        If HaifuKijunList Is Nothing Then

            HaifuKijunList = New ArrayList()
            Dim kbnNameInfoRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            ' Each entry is the item ID, a full-width colon and the first name, in table row
            ' order; for example, ID 1 with name 配賦率指定 gives exactly the HaifuKijun1 text.
            For Each kbnNameInfoRow In ResultData.KbnNameInfo.M_ZaiKbnNameInfo.Rows
                '区分-名称ID + 区分-名称1 ex.1：配賦率指定          
                HaifuKijunList.Add(String.Format("{0}：{1}", kbnNameInfoRow.KbnNameItemID, kbnNameInfoRow.KbnNameItemName1))
            Next
        End If

        '配賦基準
        editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        ' Up to 9 entries show at once. Editable False limits the cell to list entries, which
        ' keeps the text comparisons with HaifuKijun1 and HaifuKijun4 valid.
        editor.MaxDropDownItems = 9
        For Each kijun As String In Me.HaifuKijunList
            editor.Items.Add(kijun)
        Next
        editor.Editable = False
        Me.shtBumonHaifuritsu.Columns(2).Editor = editor
    End Sub

    ''' <summary>
    ''' 入力フォーマット設定処理
    ''' </summary>
    ''' <param name="sheetRowIndex">行インデックス</param>
    ''' <param name="haifuKijun">配賦基準</param>
    ''' <remarks></remarks>
    Private Sub SetInputFormatCell(ByVal sheetRowIndex As Integer, ByVal haifuKijun As String)

        ' 配賦率用のECに代入する
        Dim editor As GrapeCity.Win.ElTabelle.Editors.NumberEditor = Me.SetInputFormatNumberEditor("##0.0", 100, 0)

        ' テキスト用のEC
        Dim textEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor

        ' Account-code cells allow no spaces, enter edit mode on F2, use format "9", and hold at
        ' most 4 characters counted as bytes.
        With textEditor
            .AllowSpace = GrapeCity.Win.ElTabelle.Editors.AllowSpace.[False]
            .AutoConvert = True
            .EditMode = GrapeCity.Win.ElTabelle.Editors.EditMode.ByF2
            .Ellipsis = GrapeCity.Win.ElTabelle.Editors.EllipsisMode.None
            .Format = "9"
            .HighlightText = False
            .LengthAsByte = True
            .MaxLength = 4
            .ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
        End With

        Dim sheetColumnIndex As Integer
        With Me.shtBumonHaifuritsu
            ' Every detail column of the row is reset according to the basis, and existing values
            ' are discarded in all three branches.
            For sheetColumnIndex = 3 To .MaxColumns - 1
                '部門コード
                Select Case haifuKijun.Trim
                    Case HaifuKijun1
                        '配賦先部門がある列のみ入力可

                        If String.Empty.Equals(.ColumnHeaders(sheetColumnIndex, 2).Caption) Then
                            ' Columns without a destination header cannot take a rate and are
                            ' emptied.
                            .Values(sheetColumnIndex, sheetRowIndex).Enabled = False
                            .Values(sheetColumnIndex, sheetRowIndex).Value = String.Empty
                            .Values(sheetColumnIndex, sheetRowIndex).Text = String.Empty
                        Else
                            ' One NumberEditor instance, limited to 0–100 with one decimal, is
                            ' shared by all rate cells of the row.
                            .Values(sheetColumnIndex, sheetRowIndex).Editor = editor
                            .Values(sheetColumnIndex, sheetRowIndex).Enabled = True
                            .Values(sheetColumnIndex, sheetRowIndex).Value = 0
                        End If

                    ' Every detail column accepts an account code, regardless of headers.
                    Case HaifuKijun4
                        '入力可

                        '指定科目
                        .Values(sheetColumnIndex, sheetRowIndex).Editor = textEditor
                        .Values(sheetColumnIndex, sheetRowIndex).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
                        .Values(sheetColumnIndex, sheetRowIndex).Enabled = True
                        '科目
                        .Values(sheetColumnIndex, sheetRowIndex).Value = String.Empty
                        .Values(sheetColumnIndex, sheetRowIndex).Text = String.Empty
                    ' Other bases use no detail cells.
                    Case Else
                        '入力不可
                        .Values(sheetColumnIndex, sheetRowIndex).Enabled = False
                        .Values(sheetColumnIndex, sheetRowIndex).Value = String.Empty
                        .Values(sheetColumnIndex, sheetRowIndex).Text = String.Empty
                End Select

            Next sheetColumnIndex
        End With
    End Sub

    '''  <summary>
    '''  数値フォーマット入力設定
    '''  </summary>
    '''  <param name="formatString">表示指定</param>
    '''  <param name="maxValue">最大値</param>
    '''  <param name="minValue">最小値</param>
    '''  <returns>数値エディタ</returns>
    '''  <remarks></remarks>
    Private Function SetInputFormatNumberEditor(ByVal formatString As String, ByVal maxValue As Integer, ByVal minValue As Integer) As GrapeCity.Win.ElTabelle.Editors.NumberEditor
        Dim editor As New GrapeCity.Win.ElTabelle.Editors.NumberEditor

        With editor
            ' The same format string is used for input and display, with a minus sign and no other
            ' prefixes or suffixes.
            .Format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat(formatString, "", "", "-", "", "", "")
            .DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat(formatString, "", "", "-", "", "", "")
            '最大値
            .MaxValue = maxValue
            '最小値
            .MinValue = minValue
            '入力補助の表示
            .ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
            ' The spin settings do nothing: keys do not spin and the increment is 0.
            .ShowSpin = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
            .SpinOnKeys = False
            .SpinIncrement = 0
            .DropDownShadow = False
        End With
        Return editor
    End Function

    '''  <summary>
    '''  行を進める処理
    '''  </summary>
    '''  <param name="sheetRowIndex">行インデックス</param>
    '''  <remarks></remarks>
    Private Sub ShtRowFocusChenge(ByVal sheetRowIndex As Integer)
        ' Used after a guide choice in the last column. From the basis column it goes to the row's
        ' first detail cell if that is enabled, else to the next row. From any other column it
        ' goes to the next row's basis cell. On the last row with nowhere to go, focus moves to
        ' the confirm button.
        Dim isMoveOK As Boolean = True

        With Me.shtBumonHaifuritsu
            If .ActivePosition.Column.Equals(CInt(ColumnIndex.HaifuKijun)) Then
                '配賦基準欄の場合

                If .Values(CInt(ColumnIndex.Details), sheetRowIndex).Enabled Then
                    '指定科目列にカーソルを移動
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.Details), sheetRowIndex)
                    isMoveOK = False
                ElseIf .MaxRows - 1 <> sheetRowIndex Then
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), sheetRowIndex + 1)
                    isMoveOK = False
                End If
            Else
                If .MaxRows - 1 <> sheetRowIndex Then
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), sheetRowIndex + 1)
                    isMoveOK = False
                End If
            End If

            If isMoveOK Then
                'フォーカスを確認ボタンに設定
                Me.btnBaseAffirmation.Focus()
            End If
        End With
    End Sub

#End Region

#Region "レコード更新"
    ''' <summary>
    ''' 配賦率データ挿入処理
    ''' </summary>
    ''' <param name="bumonNaibuID">部門ID</param>
    ''' <param name="kamokuNaibuID">科目ID</param>
    ''' <param name="haifusakiBumonNaibuID">配賦先部門内部ID</param>
    ''' <param name="haifuritsu">配賦率</param>
    ''' <remarks></remarks>
    Private Sub InsertHaifuritsu(ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal haifusakiBumonNaibuID As Integer, ByVal haifuritsu As Decimal)
        ' Adds one rate row keyed by the user context's JimushoID and Komonsaki NaibuID plus
        ' department, account and destination department; callers pass the rate already divided by
        ' 100.
        Dim bumonHaifuritsuRow As ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow = ResultData.BumonHaifuritsu.M_ZaiBumonHaifuritsu.NewM_ZaiBumonHaifuritsuRow

        bumonHaifuritsuRow.JimushoID = MyBase.UserContext.JimushoID
        bumonHaifuritsuRow.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
        bumonHaifuritsuRow.BumonNaibuID = bumonNaibuID
        bumonHaifuritsuRow.KamokuNaibuID = kamokuNaibuID
        bumonHaifuritsuRow.HaihusakiBumonNaibuID = haifusakiBumonNaibuID
        bumonHaifuritsuRow.Haifuritsu = haifuritsu

        ' The row is only added to the dataset; UpdateDatabase sends it.
        ResultData.BumonHaifuritsu.M_ZaiBumonHaifuritsu.AddM_ZaiBumonHaifuritsuRow(bumonHaifuritsuRow)
    End Sub

    ''' <summary>
    ''' Turns the account code text into an internal ID through the guide and adds one
    ''' source-account row for the department and account.
    ''' </summary>
    Private Sub InsertSanshutsuKamoku(ByVal insertKamokuCode As String, ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer)
        Dim kamokuNaibuID_In As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(insertKamokuCode))
        Dim haifuritsuSanshutsuKamokuRow As ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow = ResultData.HaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.NewM_ZaiHaifuritsuSanshutsuKamokuRow

        With haifuritsuSanshutsuKamokuRow
            .JimushoID = MyBase.UserContext.JimushoID
            .NaibuID = MyBase.UserContext.Komonsaki.NaibuID
            .BumonNaibuID = bumonNaibuID
            .KamokuNaibuID = kamokuNaibuID
            .SanshutsuKamokuNaibuID = kamokuNaibuID_In
        End With

        ResultData.HaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.AddM_ZaiHaifuritsuSanshutsuKamokuRow(haifuritsuSanshutsuKamokuRow)
    End Sub

    ''' <summary>
    ''' Removes only the first matching source-account row; nothing happens when none matches.
    ''' </summary>
    Private Sub DeleteSanshutsuKamoku(ByVal deleteKamokuCode As String, ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer)
        Dim kamokuNaibuID_In As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(deleteKamokuCode))
        Dim searchString As String = String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND SanshutsuKamokuNaibuID = {2}", bumonNaibuID, kamokuNaibuID, kamokuNaibuID_In)

        Dim rows() As ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow = DirectCast(ResultData.HaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.Select(searchString), ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow())

        If 0 < rows.Length Then
            rows(0).Delete()
        End If
    End Sub

    ''' <summary>
    ''' 配賦基準データ更新処理
    ''' </summary>
    ''' <param name="bumonNaibuID">部門ID</param>
    ''' <param name="kamokuNaibuID">科目ID</param>
    ''' <param name="haifuKijun">配賦基準</param>
    ''' <remarks></remarks>
    Private Sub UpdateHaifuKijun(ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal haifuKijun As String)
        '配賦基準データ取得

        Dim haifuKijunRow As ZaiHaifuKijunData.M_ZaiHaifuKijunRow = ResultData.HaifuKijun.M_ZaiHaifuKijun.FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuID(MyBase.UserContext.JimushoID, MyBase.UserContext.Komonsaki.NaibuID, bumonNaibuID, kamokuNaibuID)
        ' Finds or creates the basis row for the department and account, then stores the list
        ' position of the entry whose text equals the sheet text; a match at position 1 stores
        ' "1". With no match the code keeps its previous value, which for a new row means unset.
        Dim haifuKijunText As String
        Dim haifuKijunListIndex As Integer

        ' データが無い場合新規
        If haifuKijunRow Is Nothing Then

            haifuKijunRow = ResultData.HaifuKijun.M_ZaiHaifuKijun.NewM_ZaiHaifuKijunRow()
            haifuKijunRow.JimushoID = MyBase.UserContext.JimushoID
            haifuKijunRow.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
            haifuKijunRow.BumonNaibuID = bumonNaibuID
            haifuKijunRow.KamokuNaibuID = kamokuNaibuID
            ResultData.HaifuKijun.M_ZaiHaifuKijun.AddM_ZaiHaifuKijunRow(haifuKijunRow)
        End If

        'cell（配賦基準）の設定値を探す
        For haifuKijunListIndex = 0 To Me.HaifuKijunList.Count - 1
            haifuKijunText = CStr(Me.HaifuKijunList(haifuKijunListIndex))
            ' Both sides are trimmed before comparing.
            If haifuKijunText.Trim.Equals(haifuKijun.Trim) Then

                '一致した列の配賦基準コードIndexを設定
                haifuKijunRow.HaifuKijunCode = haifuKijunListIndex.ToString

                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies the radio choice into HaifuGakuKbn of the current department's BumonInfo row ("0" for
    ''' the first option, "1" for the second) and always sets isUpdate, even when the value did not
    ''' change.
    ''' </summary>
    Private Sub UpdateHaifuGakuKbn()
        '共通費部門情報を更新
        Dim bumonNaibuID As Integer = Me.uclBumonCode.GetBumonNaibuID()
        Dim selectCmd As String = String.Format("BumonNaibuID = '{0}'", bumonNaibuID)

        ' The first row matching the department's internal ID is updated; one is expected to
        ' exist.
        Dim candBumonArray As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() = DirectCast( _
            Me.ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(selectCmd), _
            CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

        If Me.optHaifuGakuKbn0.Checked Then
            '発生
            If Not HaifuGakuKbnIsGeneration.Equals(candBumonArray(0).HaifuGakuKbn) Then
                candBumonArray(0).HaifuGakuKbn = HaifuGakuKbnIsGeneration
            End If
        ElseIf Me.optHaifuGakuKbn1.Checked Then
            '累計
            If Not HaifuGakuKbnIsAccumulated.Equals(candBumonArray(0).HaifuGakuKbn) Then
                candBumonArray(0).HaifuGakuKbn = HaifuGakuKbnIsAccumulated
            End If
        End If

        Me.isUpdate = True
    End Sub
#End Region

#Region "変更チェック"
    ''' <summary>
    ''' 配賦率合計が100%になっているかチェックする（検証処理）
    ''' </summary>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    Private Function IsHaifuritsuGoukei100PercentAllRow() As Boolean
        ' Checks every basis-1 row in order and stops at the first failing one; returns True when
        ' there are no rows or all rows pass.
        Dim isOK As Boolean = True
        If 0 < Me.shtBumonHaifuritsu.MaxRows Then
            Dim sheetRowIndex As Integer
            For sheetRowIndex = 0 To Me.shtBumonHaifuritsu.MaxRows - 1
                '配賦基準が配賦率指定の行のみチェック
                If HaifuKijun1.Equals(Me.shtBumonHaifuritsu(CInt(ColumnIndex.HaifuKijun), sheetRowIndex).Text.Trim) Then
                    isOK = Me.IsHaifuritsuGoukei100Percent(sheetRowIndex)
                    If Not isOK Then
                        isOK = False

                        ' The error is shown on the row's first detail cell: focus leaves the
                        ' sheet, the cell is marked, the message is shown, the mark is cleared,
                        ' and the cursor returns to that cell.
                        Dim cellPosition As New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.Details), sheetRowIndex)

                        'フォーカスを機能キーに移動
                        Me.uclBaseFunction.Focus()

                        Me.shtBumonHaifuritsu.Controller.SetCellError(cellPosition)

                        'エラーメッセージを表示
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HaifuTotal", "", "", "", "", "", "")

                        Me.shtBumonHaifuritsu.Controller.ClearCellError(cellPosition)

                        'フォーカスを戻す
                        Me.shtBumonHaifuritsu.ActivePosition = cellPosition
                        Me.shtBumonHaifuritsu.Focus()
                        ' Only the first failing row is reported.
                        Exit For
                    End If
                End If

            Next
        End If

        Return isOK
    End Function

    ''' <summary>
    ''' 配賦率合計が100%になっているかチェックする
    ''' </summary>
    ''' <param name="sheetRowIndex">行インデックス</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks>配賦率の合計が100%でない場合falseを返す(true:100%である,false100%でない)</remarks>
    Private Function IsHaifuritsuGoukei100Percent(ByVal sheetRowIndex As Integer) As Boolean
        Dim isOK As Boolean = True

        Dim goukei As Decimal = 0

        Dim bumonNaibuID As Integer = Me.uclBumonCode.GetBumonNaibuID()
        Dim selectCmd As String = String.Format("BumonNaibuID = '{0}'", bumonNaibuID)
        Dim candBumonArray As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
        candBumonArray = DirectCast( _
            Me.ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(selectCmd), _
            CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

        ' The sum covers as many columns from 3 as the department has destination rows, with
        ' values read through GetDBValue.
        Dim haifusakiBumonRows As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow() = DirectCast(ResultData.BumonHaifuShukei.M_ZaiBumonHaifuShukei.Select(String.Format("BumonNaibuID = {0}", bumonNaibuID), "BumonCode"), ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow())
        Dim sheetColumnIndex As Integer

        With Me.shtBumonHaifuritsu
            .KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
            ' With three destinations, rates 30, 30 and 40 add to 100 and pass, while 30, 30 and
            ' 39.9 give 99.9 and fail; Decimal comparison is exact.
            For sheetColumnIndex = CInt(ColumnIndex.Details) To CInt(ColumnIndex.Details) + haifusakiBumonRows.Length - 1
                goukei += NullReplace.NDec(.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumnIndex, sheetRowIndex)))
            Next sheetColumnIndex
        End With

        ' A department without destinations passes whatever the cells hold.
        If 0 < haifusakiBumonRows.Length Then
            ' 配賦基準が1：配賦率指定かつ配賦先部門がある場合、配賦率が100%
            If Not CDec(100).Equals(goukei) Then
                isOK = False
            End If
        End If

        Return isOK
    End Function

    ''' <summary>
    ''' 配賦率合計が100%を超えていないかチェックする
    ''' </summary>
    ''' <param name="sheetRowIndex">行インデックス</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks>配賦率の合計が100%未満の場合falseを返す(true:100%以上,false:100%未満)</remarks>
    Private Function IsHaifuritsuGoukeiMoreThan100Percent(ByVal sheetRowIndex As Integer) As Boolean
        Dim isOK As Boolean = True
        Dim goukei As Decimal = 0
        Dim bumonNaibuID As Integer = Me.uclBumonCode.GetBumonNaibuID()
        ' Like the 100 percent check, but it adds only non-empty cells and passes at 100 or more.
        Dim haifusakiBumonRows As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow() = DirectCast(ResultData.BumonHaifuShukei.M_ZaiBumonHaifuShukei.Select(String.Format("BumonNaibuID = {0}", bumonNaibuID), "BumonCode"), ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow())
        Dim sheetColumnIndex As Integer

        With Me.shtBumonHaifuritsu
            .KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
            For sheetColumnIndex = CInt(ColumnIndex.Details) To CInt(ColumnIndex.Details) + haifusakiBumonRows.Length - 1
                ' 値が入っている場合
                If Not String.Empty.Equals(Me.shtBumonHaifuritsu(sheetColumnIndex, sheetRowIndex).Text) Then
                    goukei += NullReplace.NDec(.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheetColumnIndex, sheetRowIndex)))
                End If
            Next sheetColumnIndex
        End With


        ' FocusNextPosition uses this to leave a row early: 60 and 40 in the first two of three
        ' columns already reach 100, so the cursor goes to the next row.
        If 0 < haifusakiBumonRows.Length Then
            ' 配賦基準が1：配賦率指定かつ配賦先部門がある場合、配賦率が100%
            If goukei < 100 Then
                isOK = False
            End If
        End If

        Return isOK
    End Function
#End Region

#Region "画面情報取得"
    ''' <summary>
    ''' 配賦率指定科目コードを取得・入力チェックを行う処理
    ''' </summary>
    ''' <returns>チェック結果(エラーがあればtrue)</returns>
    ''' <remarks></remarks>
    Private Function CheckInputKamokuCode() As Boolean
        ' Returns True on error. Only the active cell is checked, and only when it is a detail
        ' cell of a specified-account row.
        Dim isError As Boolean = False
        Dim errId As String

        'ファンクションキー処理中はシートを変更するためすぐリターンする。
        If Me.isFuncKeyDown Then
            ' While F8 is rewriting a row, every check passes.
            Return isError
        End If

        With Me.shtBumonHaifuritsu
            If 0 < .MaxRows Then
                'シートのカラムインデックス
                Dim activePosition As GrapeCity.Win.ElTabelle.Position = .ActivePosition
                Dim activeKijun As String = .Values(CInt(ColumnIndex.HaifuKijun), activePosition.Row).Text.Trim

                '科目コード
                Dim targetKamokuCode As String
                Dim samereCode_cnt As Integer
                Dim targetColumnIndex As Integer
                If Not CInt(ColumnIndex.HaifuKijun).Equals(activePosition.Column) Then
                    If HaifuKijun4.Equals(activeKijun) Then

                        '科目コードが入力
                        targetKamokuCode = .ActiveCell.Text.Trim

                        ' Non-empty input is normalised through NInt and written back as text, so
                        ' the cell and the duplicate comparison use the same form.
                        If targetKamokuCode = String.Empty Then
                            targetKamokuCode = String.Empty
                        Else
                            targetKamokuCode = NullReplace.NInt(targetKamokuCode)
                        End If

                        .ActiveCell.Text = targetKamokuCode
                        ' Any earlier error mark on the cell is cleared, and a blank cell is
                        ' always accepted.
                        .Controller.ClearCellError(activePosition)
                        If Not String.Empty.Equals(targetKamokuCode) Then

                            ' The code must exist in the guide's account table for this JimushoID
                            ' and NaibuID with ShiyoKbn '1' and BumonShiyoKbn 1; a count of 0
                            ' gives Zai_Err_KamokuCode.
                            errId = String.Empty
                            '科目マスタでの存在チェック
                            samereCode_cnt = NullReplace.NInt(Me.guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.Compute("Count(KamokuCode)", String.Format("JimushoID = '{0}' AND NaibuID = {1} AND KamokuCode = {2} AND {3}", MyBase.UserContext.JimushoID, MyBase.UserContext.Komonsaki.NaibuID, targetKamokuCode, "ShiyoKbn = '1' AND BumonShiyoKbn = 1")))

                            If samereCode_cnt = 0 Then
                                'エラーIDの設定
                                errId = "Zai_Err_KamokuCode"
                            Else
                                '出力欄内に同じ科目コードがないかチェック
                                For targetColumnIndex = CInt(ColumnIndex.Details) To .MaxColumns - 1
                                    ' A known code must not appear in another detail cell of the
                                    ' same row: 512 already in column 3 and typed again in column
                                    ' 5 gives Zai_Err_DuplicationKanjoCode. The first duplicate
                                    ' found ends the scan.
                                    If Not activePosition.Column.Equals(targetColumnIndex) Then
                                        If targetKamokuCode.Equals(.Values(targetColumnIndex, activePosition.Row).Text) Then
                                            errId = "Zai_Err_DuplicationKanjoCode"
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If
                            ' On error the sheet gets focus and the cell stays marked, which also
                            ' keeps the guide open if the sheet is left.
                            If Not String.Empty.Equals(errId) Then
                                Me.shtBumonHaifuritsu.Focus()

                                .Controller.SetCellError(activePosition)

                                'エラーメッセージを表示
                                UIUtil.ShowMessage(Me.UserContext, errId, "", "", "", "", "", "")
                                isError = True
                            End If
                        End If
                    End If
                End If
            End If
        End With
        Return isError
    End Function

#End Region

#Region "当該箇所時の制御"
    ''' <summary>
    ''' Writes the whole sheet into ResultData for the given department code. For each account row,
    ''' its rate and source-account rows are replaced with what the sheet now shows. Does nothing
    ''' when the sheet has no rows.
    ''' </summary>
    Private Sub UpdateDataSet(ByVal targetBumonCode As String, Optional ByVal isRefresh As Boolean = False)
        With Me.shtBumonHaifuritsu
            If 0 < .MaxRows Then
                '選択共通費部門情報コードのNaibuIDを取得
                Dim bumonNaibuID As Integer = NullReplace.NInt(Me.ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute("MAX(BumonNaibuID)", String.Format("BumonCode = '{0}'", targetBumonCode)))

                ' The department's internal ID was taken just above as MAX(BumonNaibuID) over rows
                ' with that code.
                Dim targetLine As Integer

                Dim kamokuNaiBuId As Integer
                Dim activeKijun As String

                Dim searchCmd As String
                Dim haifuritsuSanshutsuKamokuRows() As ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow
                Dim haifuritsuSanshutsuKamokuRow As System.Data.DataRow
                Dim bumonHaifuritsuRows() As ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow
                Dim bumonHaifuritsuRow As System.Data.DataRow
                For targetLine = 0 To .MaxRows - 1
                    ' Repaints every 100 rows only when the caller asks, as the department switch
                    ' does.
                    If isRefresh Then
                        '100件毎に再描画する
                        If targetLine <> 0 AndAlso targetLine Mod 100 = 0 Then
                            Me.Refresh()
                        End If
                    End If
                    '科目内部ID取得
                    kamokuNaiBuId = Me.guiKamokuGuide.GetKamokuNaibuID(CInt(.Values(CInt(ColumnIndex.KamokuCode), targetLine).Text))
                    ' Each row's account was just found again from its code text through the
                    ' guide, so rows are matched by code, not by position.
                    activeKijun = .Values(CInt(ColumnIndex.HaifuKijun), targetLine).Text.Trim

                    ' 配賦基準に関わらず配賦IDに合致した行を削除する
                    searchCmd = String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1}", bumonNaibuID, kamokuNaiBuId)

                    ' 配賦元科目マスタを検索し、一致した行を全て削除
                    haifuritsuSanshutsuKamokuRows = CType(ResultData.HaifuritsuSanshutsuKamoku.M_ZaiHaifuritsuSanshutsuKamoku.Select(searchCmd), ZaiHaifuritsuSanshutsuKamokuData.M_ZaiHaifuritsuSanshutsuKamokuRow())
                    ' Deleting first and re-adding means a row whose basis changed, say from 4 to
                    ' 1, loses its old source accounts and keeps only what the new basis writes.
                    For Each haifuritsuSanshutsuKamokuRow In haifuritsuSanshutsuKamokuRows
                        haifuritsuSanshutsuKamokuRow.Delete()
                    Next

                    ' 配賦率マスタを検索し、一致した行を全て削除
                    bumonHaifuritsuRows = CType(ResultData.BumonHaifuritsu.M_ZaiBumonHaifuritsu.Select(searchCmd), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())

                    For Each bumonHaifuritsuRow In bumonHaifuritsuRows
                        bumonHaifuritsuRow.Delete()
                    Next

                    '配賦基準マスタをUpdate
                    UpdateHaifuKijun(bumonNaibuID, kamokuNaiBuId, activeKijun)

                    ' 再度追加
                    Select Case activeKijun

                        Case HaifuKijun1
                            Dim maxCnt As Object
                            Dim haifusakiCnt As Integer
                            ' The number of destination columns is the count of
                            ' HaihusakiBumonNaibuID rows for the department; a DBNull result
                            ' counts as 0, so no rates are written.
                            maxCnt = ResultData.BumonHaifuShukei.M_ZaiBumonHaifuShukei.Compute("Count(HaihusakiBumonNaibuID)", String.Format("BumonNaibuID = {0}", bumonNaibuID))
                            If maxCnt Is DBNull.Value Then
                                haifusakiCnt = 0
                            Else
                                haifusakiCnt = CInt(maxCnt)
                            End If

                            Dim sheftColumnIndex As Integer
                            Dim bumonCodeText As String
                            Dim haifusakiBumonRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                            Dim haifuritsu As Decimal
                            Dim haifusakiHaifuritsu As Decimal

                            ' Columns 3 to 3 + count − 1 are read; with 3 destinations that is
                            ' columns 3, 4 and 5.
                            For sheftColumnIndex = 3 To 3 + haifusakiCnt - 1
                                '配賦率
                                bumonCodeText = .ColumnHeaders(sheftColumnIndex, 2).Caption
                                If Not String.Empty.Equals(bumonCodeText) Then
                                    searchCmd = String.Format("BumonCode = '{0}'", bumonCodeText)
                                    haifusakiBumonRows = DirectCast(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(searchCmd), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                                    haifuritsu = NullReplace.NDec(Me.shtBumonHaifuritsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheftColumnIndex, targetLine)))
                                    ' Zero rates are not stored, so cells 50, 0 and 50 add two
                                    ' rate rows; each percentage goes through Math.Divide by 100
                                    ' before insertion.
                                    If Not Decimal.Zero.Equals(haifuritsu) Then
                                        haifusakiHaifuritsu = Math.Divide(haifuritsu, 100, 10)

                                        InsertHaifuritsu(bumonNaibuID, kamokuNaiBuId, haifusakiBumonRows(0).BumonNaibuID, haifusakiHaifuritsu)
                                    End If

                                End If

                            Next

                        Case HaifuKijun4
                            Dim sheftColumnIndex As Integer
                            Dim sanshutsuKamokuText As String
                            Dim sanshutsuKamokuNaibuID As Integer

                            ' Every non-empty detail column is saved as a source account if the
                            ' guide resolves its code to an ID above 0; other codes are dropped
                            ' without a message.
                            For sheftColumnIndex = 3 To Me.shtBumonHaifuritsu.MaxColumns - 1
                                sanshutsuKamokuText = NullReplace.NStr(Me.shtBumonHaifuritsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(sheftColumnIndex, targetLine)))
                                If Not String.Empty.Equals(sanshutsuKamokuText) Then
                                    sanshutsuKamokuNaibuID = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(sanshutsuKamokuText))
                                    If 0 < sanshutsuKamokuNaibuID Then
                                        InsertSanshutsuKamoku(sanshutsuKamokuText, bumonNaibuID, kamokuNaiBuId)
                                    End If
                                End If
                            Next
                    End Select
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' データベース更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateDatabase()

        ' Nothing is sent while the sheet is empty.
        If 0 < Me.shtBumonHaifuritsu.MaxRows Then

            '配賦率が0％である配賦率マスタを削除
            Dim bumonHaifuritsuRow As DataRow
            ' Rate rows equal to 0, such as ones loaded from the database, are deleted before
            ' sending.
            For Each bumonHaifuritsuRow In ResultData.BumonHaifuritsu.M_ZaiBumonHaifuritsu.Select("Haifuritsu = 0")
                bumonHaifuritsuRow.Delete()
            Next

            ' Only after a user edit or a radio change are the four HaifuKeisan fields of the
            ' first basic-info row set to HaifuKeisanSetTsukisu (1).
            If Me.isUpdate Then
                ' 配賦計算設定を更新
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKbn = HaifuKeisanSetTsukisu
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKessanNashiKbn = HaifuKeisanSetTsukisu
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKbn = HaifuKeisanSetTsukisu
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKessanNashiKbn = HaifuKeisanSetTsukisu
            End If


            'DB更新処理
            Dim gateway As New ServiceGateway.ZaiBmHaifuritsuInputBusinessLogicGW
            ' SetData receives the whole dataset, row states included.
            gateway.SetData(UserContext, ResultData)

            '反映済みの変更を確定
            ResultData.HaifuritsuSanshutsuKamoku.AcceptChanges()
            ' Only the three tables edited by UpdateDataSet are accepted; the department info and
            ' basic-info tables keep their row states.
            ResultData.HaifuKijun.AcceptChanges()
            ResultData.BumonHaifuritsu.AcceptChanges()

            '更新フラグをクリア
            isUpdate = False

        End If
    End Sub

    ''' <summary>
    ''' データベース読込処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadDatabase()
        Dim gateway As ServiceGateway.ZaiBmHaifuritsuInputBusinessLogicGW
        Try
            gateway = New ServiceGateway.ZaiBmHaifuritsuInputBusinessLogicGW
            ' GetData returns a fresh dataset that replaces ResultData; the sheet is not rebuilt
            ' here.
            ResultData = gateway.GetData(UserContext)
        Finally
            gateway = Nothing
        End Try

    End Sub
#End Region

#Region "オーバーライド"
    ''' <summary>
    ''' キー入力時の処理
    ''' </summary>
    ''' <param name="keyData">入力されたキー情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            If Me.ActiveControl.Name.Equals(Me.optHaifuGakuKbn0.Name) _
            OrElse Me.ActiveControl.Name.Equals(Me.optHaifuGakuKbn1.Name) Then
                ' Tab or Enter on either amount-type radio goes to the basis cell of the first
                ' row.
                If keyData.Equals(Windows.Forms.Keys.Tab) OrElse keyData.Equals(Windows.Forms.Keys.Return) Then
                    '共通費コードの二重表示防止のため、非表示にしておく
                    Me.shtBumonHaifuritsu.Redraw = False

                    Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), ZeroGyo)
                    Me.shtBumonHaifuritsu.Focus()

                    Me.shtBumonHaifuritsu.Redraw = True

                    ' Returning True consumes the key, so the base class does not also move focus.
                    Return True
                End If
            End If

            'Shift + Tab, Shift + Enter
            If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                ' Shift+Tab or Shift+Enter on the confirm button goes back into the last row; with
                ' no rows, focus goes to the department code instead.
                If keyData.Equals(Keys.Shift Or Keys.Tab) OrElse keyData.Equals(Keys.Shift Or Keys.Enter) Then
                    If Me.shtBumonHaifuritsu.MaxRows.Equals(ZeroGyo) Then
                        Me.uclBumonCode.Focus()
                        Return False
                    End If

                    Dim i As Integer
                    Dim tmpSheetIndex As Integer
                    ' Scans the last row from the right for its last non-empty cell, with i one
                    ' more than the column tested. With codes only in columns 3 and 4, the scan
                    ' stops at i = 5 and column 4 becomes active; the name in column 1 normally
                    ' ends the scan at the latest.
                    For i = Me.shtBumonHaifuritsu.MaxColumns To 2 Step -1
                        If Not String.Empty.Equals(Me.shtBumonHaifuritsu(i - 1, Me.shtBumonHaifuritsu.MaxRows - 1).Text) Then
                            tmpSheetIndex = i
                            Exit For
                        End If
                    Next

                    Me.shtBumonHaifuritsu.Redraw = False
                    Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(tmpSheetIndex - 1, Me.shtBumonHaifuritsu.MaxRows - 1)
                    Me.shtBumonHaifuritsu.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CellPosEndForward)
                    Me.shtBumonHaifuritsu.Focus()
                    Me.shtBumonHaifuritsu.Redraw = True

                    Return True
                End If
            End If

            ' Other keys get the base behaviour.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Function
#End Region

#Region "その他"
    Private Function SearchAtamaDashiKamokuCode() As Integer
        Dim targetRowIndex As Integer = -1
        ' Looks in column 0 for text exactly equal to the search box and returns the first
        ' matching row, or -1 when the sheet is empty, the box is blank or nothing matches.
        If 0 < Me.shtBumonHaifuritsu.MaxRows AndAlso Not String.Empty.Equals(Me.uclAtamadashiKamokuCode.Text) Then

            Dim i As Integer
            With shtBumonHaifuritsu
                For i = 0 To .MaxRows - 1
                    If Me.uclAtamadashiKamokuCode.Text.Equals(.Values(0, i).Text) Then
                        targetRowIndex = i
                        Exit For
                    End If
                Next
            End With
        End If
        ' On a hit the row is scrolled to the top, its basis cell activated, the sheet focused and
        ' the box cleared; a cleared box makes any later search return -1.
        If 0 <= targetRowIndex Then
            Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(Me.shtBumonHaifuritsu, New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), targetRowIndex))
            Me.shtBumonHaifuritsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), targetRowIndex)
            Me.shtBumonHaifuritsu.Focus()

            Me.uclAtamadashiKamokuCode.Text = String.Empty
        End If
        Return targetRowIndex
    End Function

    ''' <summary>
    ''' 次行にカーソルを移動
    ''' </summary>
    ''' <param name="e">移動元エリア</param>
    Private Sub FocusNextRow(ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs)
        ' From the last row the move is cancelled and focus goes to the confirm button; otherwise
        ' the target is the next row's basis cell.
        If Me.shtBumonHaifuritsu.ActivePosition.Row = Me.shtBumonHaifuritsu.MaxRows - 1 Then
            'フォーカスを確認ボタンに設定
            e.Cancel = True
            Me.btnBaseAffirmation.Focus()
        Else
            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), Me.shtBumonHaifuritsu.ActivePosition.Row + 1)
        End If
    End Sub

    ''' <summary>
    ''' 前行にカーソルを移動
    ''' </summary>
    ''' <param name="e">移動元エリア</param>
    Private Sub FocusPrevRow(ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs)
        ' From row 0 the move is cancelled and focus goes to whichever amount-type radio is
        ' checked; otherwise the target is the previous row's basis cell.
        If Me.shtBumonHaifuritsu.ActivePosition.Row = Me.ZeroGyo Then
            e.Cancel = True

            'フォーカスを配賦基準の額に設定
            If Me.optHaifuGakuKbn0.Checked Then
                Me.optHaifuGakuKbn0.Focus()
            Else
                Me.optHaifuGakuKbn1.Focus()
            End If

        Else
            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(CInt(ColumnIndex.HaifuKijun), Me.shtBumonHaifuritsu.ActivePosition.Row - 1)
        End If
    End Sub

    ''' <summary>
    ''' 値が入っている最終列を取得
    ''' </summary>
    ''' <param name="row">行</param>
    ''' <param name="haifukijun">配賦基準</param>
    ''' <remarks></remarks>
    Private Function GetLastCol(ByVal row As Integer, ByVal haifukijun As String) As Integer
        Dim sheetColumnIndex As Integer
        Dim columnCode As String
        ' For basis 1, returns the column before the first blank header: headers in 3–5 give 5,
        ' and no header at all gives 2.
        If HaifuKijun1 = haifukijun Then
            For sheetColumnIndex = 3 To Me.shtBumonHaifuritsu.MaxColumns - 1
                columnCode = Me.shtBumonHaifuritsu.ColumnHeaders(sheetColumnIndex, 2).Caption
                If columnCode.Equals(String.Empty) Then
                    Return sheetColumnIndex - 1
                End If
            Next
            Return shtBumonHaifuritsu.MaxColumns - 1
        ElseIf HaifuKijun4 = haifukijun Then
            ' For basis 4, returns the first empty detail column, so codes in 3 and 4 give 5; a
            ' full row gives MaxColumns − 1, and any other basis gives 2.
            For sheetColumnIndex = 3 To Me.shtBumonHaifuritsu.MaxColumns - 1
                If shtBumonHaifuritsu(sheetColumnIndex, row).Text.Equals(String.Empty) Then
                    Return sheetColumnIndex
                End If
            Next
            Return shtBumonHaifuritsu.MaxColumns - 1
        Else
            Return 2
        End If
    End Function

    ''' <summary>
    ''' 前の明細行に戻る
    ''' </summary>
    ''' <param name="e">移動元エリア</param>
    ''' <remarks></remarks>
    Private Sub FocusPrevPosition(ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs)
        ' 今のセル位置をキャプチャ
        Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtBumonHaifuritsu.ActivePosition

        ' 配賦基準
        Dim activeKijun As String = Me.shtBumonHaifuritsu(CInt(ColumnIndex.HaifuKijun), currentPosition.Row).Text.Trim

        ' シートCell状態の判定
        Select Case activeKijun
            ' For rate and specified-account rows, Left steps one column back until the basis
            ' column, where it goes to the previous row; from column 3 it lands on the basis
            ' column 2.
            Case HaifuKijun1
                If currentPosition.Column = ColumnIndex.HaifuKijun Then
                    Me.FocusPrevRow(e)
                Else
                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(currentPosition.Column - 1, currentPosition.Row)
                End If
            Case HaifuKijun4
                If currentPosition.Column = ColumnIndex.HaifuKijun Then
                    Me.FocusPrevRow(e)
                Else
                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(currentPosition.Column - 1, currentPosition.Row)
                End If
            ' Rows with any other basis go straight to the previous row.
            Case Else
                Me.FocusPrevRow(e)
        End Select
    End Sub

    ''' <summary>
    ''' 次の明細行へ進む
    ''' </summary>
    ''' <param name="e">移動元エリア</param>
    ''' <remarks></remarks>
    Private Sub FocusNextPosition(ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs)
        ' 今のセル位置をキャプチャ
        Dim currentPosition As GrapeCity.Win.ElTabelle.Position = Me.shtBumonHaifuritsu.ActivePosition

        ' 配賦基準コード
        Dim activeKijun As String
        ' On the basis column the current text is read from ActiveCell; elsewhere the row's basis
        ' cell is read.
        If CInt(ColumnIndex.HaifuKijun).Equals(currentPosition.Column) Then
            activeKijun = Me.shtBumonHaifuritsu.ActiveCell.Text.Trim
        Else
            activeKijun = Me.shtBumonHaifuritsu(CInt(ColumnIndex.HaifuKijun), currentPosition.Row).Text.Trim
        End If

        ' シートCell状態の判定

        Select Case activeKijun
            Case HaifuKijun1
                ' For rate rows, a running total of 100 or more in a detail cell jumps to the next
                ' row.
                If ColumnIndex.Details <= currentPosition.Column AndAlso Me.IsHaifuritsuGoukeiMoreThan100Percent(currentPosition.Row) Then
                    Me.FocusNextRow(e)
                Else
                    Dim haifusakiBumonCode As String = String.Empty
                    If currentPosition.Column < Me.shtBumonHaifuritsu.MaxColumns - 1 Then
                        haifusakiBumonCode = Me.shtBumonHaifuritsu.ColumnHeaders(currentPosition.Column + 1, 2).Caption
                    End If
                    ' Otherwise the cursor steps right while the next column has a destination
                    ' header, and goes to the next row at the last column or the first blank
                    ' header; with destinations in 3–5, leaving column 5 goes to the next row.
                    If currentPosition.Column = Me.shtBumonHaifuritsu.MaxColumns - 1 OrElse haifusakiBumonCode.Equals(String.Empty) Then
                        Me.FocusNextRow(e)
                    Else
                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(currentPosition.Column + 1, currentPosition.Row)
                    End If
                End If


            Case HaifuKijun4
                ' For specified-account rows, an empty cell or the last column ends the row;
                ' otherwise the cursor steps right, so leaving a cell blank stops the list of
                ' accounts.
                If Me.shtBumonHaifuritsu.ActiveCell.Text.Equals(String.Empty) Then
                    Me.FocusNextRow(e)
                ElseIf Me.shtBumonHaifuritsu.MaxColumns - 1 = CInt(currentPosition.Column) Then
                    Me.FocusNextRow(e)
                Else
                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(currentPosition.Column + 1, currentPosition.Row)
                End If

            ' Rows with any other basis go straight to the next row.
            Case Else
                Me.FocusNextRow(e)
        End Select

    End Sub

    ''' <summary>
    ''' 科目ガイドの検索イベント処理
    ''' </summary>
    ''' <param name="sender">送信元</param>
    ''' <param name="e">イベント時引数</param>
    ''' <remarks>読み仮名でガイドを検索する</remarks>
    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        ' Only while the guide is open, the cell text is cleared and the IME reading is passed to
        ' the guide as search text, so typing a reading searches accounts instead of filling the
        ' cell.
        If Me.guiKamokuGuide.IsShowGuide Then
            Me.shtBumonHaifuritsu.ActiveCell.Text = String.Empty

            ' ガイドへ変換文字列を渡す
            Me.guiKamokuGuide.SearchGuide(e.ReadString)

        End If
    End Sub

    ''' <summary>
    ''' 科目入力時のIMEモードを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKamokuIMEMode() As Windows.Forms.ImeMode
        ' Read-only mode disables the IME; otherwise the framework input setting KamokuInitIMEMode
        ' chooses half-width katakana or Off.
        If Me.IsPastNoEdit Then
            Return Windows.Forms.ImeMode.Disable
        Else
            '科目IMEモードで初期化
            Dim fwkInput As FwkInputSetting = FwkInputSetting.Instance()
            If fwkInput.KamokuInitIMEMode Then
                Return Windows.Forms.ImeMode.KatakanaHalf
            Else
                Return Windows.Forms.ImeMode.Off
            End If
        End If
    End Function

    ''' <summary>
    ''' Off設定を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetIMEModeOff() As Windows.Forms.ImeMode
        ' Returns Off, or Disable in read-only mode.
        If Me.IsPastNoEdit Then
            Return Windows.Forms.ImeMode.Disable
        Else
            Return Windows.Forms.ImeMode.Off
        End If
    End Function


#End Region

#End Region

End Class
