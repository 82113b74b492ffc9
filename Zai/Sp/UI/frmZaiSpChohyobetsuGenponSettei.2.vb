' Edits a report's 印字科目 settings, loaded through ZaiSpChohyobetsuGenponSetteiBusinessLogicGW for
' one report number and one 科目体系 internal ID. GetData returns a single result object, which the
' read-only properties expose table by table. Load fills the header and title, fetches data, trims
' sheet columns, builds the tabs and six 表区分 sheets, then builds the kamoku sheet. The key
' handlers move the active cell of whatever SelectSheet returns over column 3, column 4 and
' CellEnd, and hand focus to the list or tab control at the edges. Validated and Closing both push
' the active cell through IsCheckBeforeUpdate and NaibuUpdate, while FormClosed and Disposed
' release controls and then data.
Imports Jalnorex.Ixvorio.Framework.Common.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " 定数定義 "

#End Region

#Region " 変数定義 "

#End Region

#Region " プロパティ定義 "

    ''' <summary>
    ''' Load reads this value for GetData, for the 12/14 column trim and for the 5/6 F5 rule, so the
    ''' caller must set it before the form loads.
    ''' </summary>
    Public Property ChohyoNumber() As Integer
        Get
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Used only to build the title in Load, so it must also be set before loading; for example
    ''' "損益計算書" becomes "損益計算書設定".
    ''' </summary>
    Public Property ChohyoName() As String
        Get
            Return m_ChohyoName
        End Get
        Set(ByVal value As String)
            m_ChohyoName = value
        End Set
    End Property

    ''' <summary>
    ''' 科目体系内部ID
    ''' </summary>
    Private ReadOnly Property KamokuTaikeiNaibuID() As Integer
        Get
            ' Returns GeneralData(0) only when DataHolder is a GeneralDataHolder, and otherwise
            ' falls back to -1. That -1 is then passed unchanged to GetData and
            ' GetChohyoMishiyoKamokuCheckData.
            If TypeOf Me.DataHolder Is GeneralDataHolder Then
                Dim holder As GeneralDataHolder = Me.DataHolder
                Return holder.GeneralData(0)
            End If
            Return -1
        End Get
    End Property

    ''' <summary>
    ''' 帳表MT表区分
    ''' </summary>
    Private ReadOnly Property ChohyoHyoKbnData() As ZaiChohyoHyoKbnData
        Get
            ' This and the next five properties read straight from
            ' m_ChohyobetsuGenponSetteiResultData. That field is Nothing until Load assigns it and
            ' again after Disposed clears it, so these properties only work between those two
            ' points.
            Return m_ChohyobetsuGenponSetteiResultData.ZaiChohyoHyoKbn
        End Get
    End Property

    ''' <summary>
    ''' 帳表別表表示順PFデータ
    ''' </summary>
    Private ReadOnly Property ChohyoOrderGenponData() As ZaiChohyoOrderGenponData
        Get
            ' Disposed disposes this table and then sets it to Nothing on the result object.
            Return m_ChohyobetsuGenponSetteiResultData.ZaiChohyoOrderGenpon
        End Get
    End Property

    ''' <summary>
    ''' 帳表別印字科目原本PFデータ
    ''' </summary>
    Private ReadOnly Property ChohyoInyoKamokuGenponData() As ZaiChohyoInyoKamokuGenponData
        Get
            ' Disposed disposes this table and then sets it to Nothing, as it does for the other
            ' tables.
            Return m_ChohyobetsuGenponSetteiResultData.ZaiChohyoInyoKamokuGenpon
        End Get
    End Property

    ''' <summary>
    ''' 勘定科目原本PFデータ
    ''' </summary>
    Private ReadOnly Property KanjoKamokuGenponData() As ZaiKanjoKamokuGenponData
        Get
            Return m_ChohyobetsuGenponSetteiResultData.ZaiKanjoKamokuGenpon
        End Get
    End Property

    ''' <summary>
    ''' 合計科目原本PFデータ
    ''' </summary>
    Private ReadOnly Property GokeiKamokuGenponData() As ZaiGokeiKamokuGenponData
        Get
            Return m_ChohyobetsuGenponSetteiResultData.ZaiGokeiKamokuGenpon
        End Get
    End Property

    ''' <summary>
    ''' 科目体系PFデータ
    ''' </summary>
    Private ReadOnly Property ZaiKamokuTaikei() As ZaiKamokuTaikeiData
        Get
            Return m_ChohyobetsuGenponSetteiResultData.ZaiKamokuTaikei
        End Get
    End Property

#End Region

#Region " コンストラクタ "

#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiSpChohyobetsuGenponSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every Load step sits in one Try, so the first failure skips all later steps (sheet
        ' setup, kamoku sheet, F5 state) and only shows the message below.
        Try
            ' Unlike KamokuTaikeiNaibuID, this assumes a GeneralDataHolder. A holder of another
            ' type fails here and ends in the catch block; index 1 and index 4 become the header
            ' text.
            Dim holder As GeneralDataHolder = Me.DataHolder

            '業務名を科目体系名で更新
            Me.uclBaseHeader.GyomuName = String.Format("{0} {1}", _
                                                       holder.GeneralData(1), _
                                                       holder.GeneralData(4))

            'タイトルを設定
            Me.lblTitle.Text = String.Format("{0}設定", Me.ChohyoName)

            'Load時のデータ取得
            Me.m_ChohyobetsuGenponSetteiResultData = New ZaiSpChohyobetsuGenponSetteiBusinessLogicGW() _
                                                           .GetData(Me.UserContext, Me.KamokuTaikeiNaibuID, Me.ChohyoNumber)

            '未使用科目チェッククラスを生成
            Me.mishiteiKamokuData = New ZaiFwKamokuTaikeiLogicGW().GetChohyoMishiyoKamokuCheckData(Me.UserContext, Me.ChohyoNumber, Me.KamokuTaikeiNaibuID)

            '画面初期化
            Me.RedrawSettei(False)

            '帳表番号が12,14以外の場合、シートの余分な列をカットする
            If Me.ChohyoNumber <> 12 AndAlso Me.ChohyoNumber <> 14 Then
                ' CellEnd is reduced first because both the RemoveColumn start and MaxColumns are
                ' computed from the reduced value. The key handlers treat CellEnd as the last
                ' input column, so navigation follows the trim. Only shtChohyoInyoKamoku0 is
                ' trimmed here.
                Me.CellEnd = Me.CellEnd - 80
                Me.shtChohyoInyoKamoku0.RemoveColumn(Me.CellEnd + 2, 80)
                Me.shtChohyoInyoKamoku0.MaxColumns = Me.CellEnd + 1
            End If

            '表区分タブの設定
            Me.InitHyoKbnTabSettei()
            '列追加
            Me.ColumnAdd()

            '科目コードJOIN用のDataTableを作成
            kamokuList = New DataTable()
            ' The table gets three integer columns (HyoKbn, Row, KamokuCode) before
            ' InitChoHyoTabSheetSettei runs. Closing and Validated later call the routines that
            ' the comments there mark as updating this JOIN table.
            kamokuList.Columns.Add("HyoKbn", GetType(Integer))
            kamokuList.Columns.Add("Row", GetType(Integer))
            kamokuList.Columns.Add("KamokuCode", GetType(Integer))

            '表区分毎のシート及びシートコントローラーの設定
            Me.InitChoHyoTabSheetSettei()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku0.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku0.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku0.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku0.Controller.InitCell()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku1.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku1.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku1.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku1.Controller.InitCell()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku2.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku2.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku2.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku2.Controller.InitCell()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku3.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku3.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku3.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku3.Controller.InitCell()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku4.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku4.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku4.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku4.Controller.InitCell()

            'タブキーでの移動を不可にする
            Me.shtChohyoInyoKamoku5.Controller.IsMoveOnTab = False
            'EnterKeyでの自動移動を無効にする
            Me.shtChohyoInyoKamoku5.Controller.IsFocusMoveOnEnter = False
            '編集モードの場合、セルにテキストエディタをマッピング
            Me.shtChohyoInyoKamoku5.Controller.IsSubstituteTextEditor = True
            'セルを初期化
            Me.shtChohyoInyoKamoku5.Controller.InitCell()

            '設定科目リストを初期化
            Me.RedrawSettei(True)

            ' Both flags are set after RedrawSettei(True) and before InitKamokuSheet and
            ' SetKamokuRowVisible run.
            optUnuseKamoku0Kbn = False
            optUnuseKamoku1Kbn = True

            '再描画抑止
            Me.shtKamoku.Redraw = False

            ' InitKamokuSheet, SetKamokuSheetColor and SetKamokuRowVisible run while Redraw is
            ' False, so shtKamoku repaints once when Redraw is restored. An exception in between
            ' leaves Redraw False, because the catch does not restore it.
            Me.InitKamokuSheet()

            ' Colouring runs after InitKamokuSheet, so it works on the freshly built rows.
            Me.SetKamokuSheetColor()

            'セルの表示・非表示を設定する
            Me.SetKamokuRowVisible()

            '再描画抑止解除
            Me.shtKamoku.Redraw = True

            '中長期事業計画管理の帳表の場合、F5キーを有効にします。
            If Me.ChohyoNumber.Equals(5) OrElse _
                Me.ChohyoNumber.Equals(6) Then
                ' Only report numbers 5 and 6 get F5, labelled 内訳表題.
                Me.uclBaseFunction.F5Enabled = True
                Me.uclBaseFunction.F5KeyText = "内訳表題"
            Else
                ' Every other report number has F5 disabled with an empty label, which also covers
                ' a number changed between loads.
                Me.uclBaseFunction.F5Enabled = False
                Me.uclBaseFunction.F5KeyText = String.Empty
            End If

        Catch ex As Exception
            ' The error is only displayed, and the form stays open in whatever partly initialised
            ' state it reached.
            UIUtil.ShowErrorMessage("帳票別設定(原本)画面：Load時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージング処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiSpChohyobetsuGenponSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Any exception below only shows a message; e.Cancel stays False, so the form still
        ' closes.
        Try
            ' The pre-processing runs only when the selected sheet has rows, but UpdateTable runs
            ' in either case.
            If 0 < Me.SelectSheet().Rows.Count Then
                '前処理をかける
                Me.columnPoint = Me.SelectSheet().ActivePosition.Column
                Me.rowPoint = Me.SelectSheet().ActivePosition.Row
                ' CommitGeneral pushes a value still held in the cell editor into the cell, so
                ' that SetKamokuList, the checks and NaibuUpdate see what the user typed.
                Me.SelectSheet().KeyAction(KeyActionExtend.CommitGeneral)

                '科目コードJOIN用DataTable内容更新
                Me.SetKamokuList(Me.rowPoint)
                ' This is the same check Validated uses, but with False. A failure sets e.Cancel,
                ' so the form stays open and UpdateTable is skipped.
                If Not Me.IsCheckBeforeUpdate(False) Then
                    e.Cancel = True
                    Return
                End If
                ' The active cell's value goes through NullReplace.NInt before NaibuUpdate
                ' receives it.
                Me.NaibuUpdate(NullReplace.NInt(Me.SelectSheet().ActiveCell.Value))
            End If

            ' UpdateTable runs only after the checks passed, or when the sheet is empty.
            Me.UpdateTable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：Closing時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロース時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiSpChohyobetsuSettei_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Hiding the form first keeps the controls from being seen while they are cleared and
        ' disposed.
        Try
            '先に自分自身を非表示にしておく
            Me.Visible = False
            ' For each of the six sheets, ClearData runs on the controller before that controller
            ' is disposed, in the order 0 to 5.
            shtChohyoInyoKamoku0.Controller.ClearData()

            shtChohyoInyoKamoku0.Controller.Dispose()

            shtChohyoInyoKamoku1.Controller.ClearData()

            shtChohyoInyoKamoku1.Controller.Dispose()

            shtChohyoInyoKamoku2.Controller.ClearData()

            shtChohyoInyoKamoku2.Controller.Dispose()
            shtChohyoInyoKamoku3.Controller.ClearData()

            shtChohyoInyoKamoku3.Controller.Dispose()
            shtChohyoInyoKamoku4.Controller.ClearData()

            shtChohyoInyoKamoku4.Controller.Dispose()
            shtChohyoInyoKamoku5.Controller.ClearData()

            shtChohyoInyoKamoku5.Controller.Dispose()

            ' The controls are disposed only after all six controllers. The unsuffixed
            ' mstChohyoInyoKamoku comes first, then each sheet with its matching mst control.
            mstChohyoInyoKamoku.Dispose()
            shtChohyoInyoKamoku0.Dispose()
            mstChohyoInyoKamoku0.Dispose()
            shtChohyoInyoKamoku1.Dispose()
            mstChohyoInyoKamoku1.Dispose()
            shtChohyoInyoKamoku2.Dispose()
            mstChohyoInyoKamoku2.Dispose()
            shtChohyoInyoKamoku3.Dispose()
            mstChohyoInyoKamoku3.Dispose()
            shtChohyoInyoKamoku4.Dispose()
            mstChohyoInyoKamoku4.Dispose()
            shtChohyoInyoKamoku5.Dispose()
            mstChohyoInyoKamoku5.Dispose()

            ' shtKamoku follows the same ClearData, controller Dispose, sheet Dispose order as the
            ' six sheets.
            shtKamoku.Controller.ClearData()

            shtKamoku.Controller.Dispose()

            shtKamoku.Dispose()
            ' These fields are set to Nothing only after every Dispose call has run. An exception
            ' earlier in the sequence skips all remaining disposals and every reset here.
            mstChohyoInyoKamoku = Nothing
            shtChohyoInyoKamoku0 = Nothing
            mstChohyoInyoKamoku0 = Nothing
            shtChohyoInyoKamoku1 = Nothing
            mstChohyoInyoKamoku1 = Nothing

            shtChohyoInyoKamoku2 = Nothing
            mstChohyoInyoKamoku2 = Nothing
            shtChohyoInyoKamoku3 = Nothing
            mstChohyoInyoKamoku3 = Nothing
            shtChohyoInyoKamoku4 = Nothing
            mstChohyoInyoKamoku4 = Nothing
            shtChohyoInyoKamoku5 = Nothing
            mstChohyoInyoKamoku5 = Nothing

            shtKamoku = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定(原本)画面の終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームDisposed時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiSpChohyobetsuGenponSettei_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' m_ChohyobetsuGenponSetteiResultData itself is not checked. If Load failed before GetData
        ' assigned it, the first access throws and ends in the catch below.
        Try
            'テーブルをDispose
            If Not Me.m_ChohyobetsuGenponSetteiResultData.DeleteZaiChohyoInyoKamokuGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.DeleteZaiChohyoInyoKamokuGenpon.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.InsertZaiChohyoInyoKamokuGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.InsertZaiChohyoInyoKamokuGenpon.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoHyoKbn Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoHyoKbn.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoInyoKamokuGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoInyoKamokuGenpon.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoOrderGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoOrderGenpon.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiGokeiKamokuGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiGokeiKamokuGenpon.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiKamokuTaikei Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiKamokuTaikei.Dispose()
            End If
            If Not Me.m_ChohyobetsuGenponSetteiResultData.ZaiKanjoKamokuGenpon Is Nothing Then
                Me.m_ChohyobetsuGenponSetteiResultData.ZaiKanjoKamokuGenpon.Dispose()
            End If

            ' mishiteiKamokuData and kamokuList are disposed only if they were created, since Load
            ' may have stopped before reaching them.
            If Not Me.mishiteiKamokuData Is Nothing Then
                Me.mishiteiKamokuData.Dispose()
            End If
            If Not kamokuList Is Nothing Then
                kamokuList.Dispose()
            End If

            ' The hash is cleared without a Nothing check, and only afterwards is the field itself
            ' set to Nothing.
            Me.kamokuRowHash.Clear()

            ' After disposal, every table reference on the result object is set to Nothing, and
            ' then the result object and the other fields follow.
            Me.m_ChohyobetsuGenponSetteiResultData.DeleteZaiChohyoInyoKamokuGenpon = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.InsertZaiChohyoInyoKamokuGenpon = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoHyoKbn = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoInyoKamokuGenpon = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiChohyoOrderGenpon = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiGokeiKamokuGenpon = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiKamokuTaikei = Nothing
            Me.m_ChohyobetsuGenponSetteiResultData.ZaiKanjoKamokuGenpon = Nothing

            Me.m_ChohyobetsuGenponSetteiResultData = Nothing
            Me.mishiteiKamokuData = Nothing
            kamokuList = Nothing
            Me.kamokuRowHash = Nothing

        Catch ex As Exception
            ' A failure here only shows a message, and any references not yet cleared stay set.
            UIUtil.ShowErrorMessage("帳表別設定(原本)画面の画面解放時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目シートTab押下時のフォーカス処理
    ''' </summary>
    ''' <remarks>科目シートTab押下時のフォーカス処理</remarks>
    Private Sub shtChohyoInyoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                            Handles shtChohyoInyoKamoku5.KeyDown, shtChohyoInyoKamoku0.KeyDown, _
                                                    shtChohyoInyoKamoku1.KeyDown, shtChohyoInyoKamoku2.KeyDown, _
                                                    shtChohyoInyoKamoku3.KeyDown, shtChohyoInyoKamoku4.KeyDown
        ' One handler serves all six sheets but always acts on SelectSheet, not sender. Column 3
        ' is 貸借科目名, column 4 is 貸借 and CellEnd is the last input column. Tab gets a custom move
        ' only at the edge cases; elsewhere only Enter moves the cell.
        Try
            '入力したキーがEnterかTAB
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                'アクティブセルの位置を取得
                Dim activeCell As Position = Me.SelectSheet().ActivePosition
                'アクティブセルが最終列にあるか
                If activeCell.Column.Equals(Me.CellEnd) Then
                    'アクティブセルが最終行にあるか
                    If Me.SelectSheet().ActivePosition.Row.Equals(Me.SelectSheet().Rows.Count - 1) Then
                        'SHIFTは押されていないか
                        If Not e.Modifiers = Keys.Shift Then
                            '押されていなければ設定科目リストへ
                            Me.lstInyoKamoku.Focus()
                            ' The test "Not e.Modifiers = Keys.Shift" passes whenever the
                            ' modifiers are anything other than Shift alone, so Ctrl+Shift+Enter
                            ' counts as unshifted and also leaves the sheet.
                            Return
                        Else
                            'キーがEnterの場合の処理
                            If e.KeyCode = Keys.Enter Then
                                'アクティブセルの位置を一列左に移動
                                Me.SelectSheet().ActivePosition = New Position(Me.SelectSheet().ActivePosition.Column - 1, activeCell.Row)
                            End If
                            ' At the last cell, Shift+Enter moves one column left, while Shift+Tab
                            ' just returns without moving.
                            Return
                        End If
                    End If
                End If
                'アクティブセルが貸借科目名にあるか
                If Me.SelectSheet().ActivePosition.Column.Equals(3) Then
                    'アクティブセルが先頭行にあるか
                    If Me.SelectSheet().ActivePosition.Row.Equals(0) Then
                        'SHIFTが押されていれば表区分タブへ
                        If e.Modifiers = Keys.Shift Then
                            ' At row 0 in column 3, Shift+Enter or Shift+Tab leaves the sheet for
                            ' the 表区分 tabs.
                            Me.mstHyoKbnName.Focus()
                            Return
                        End If
                        ' Without Shift, the cell goes to column 4 when that cell is enabled, and
                        ' otherwise to the next row's column 3. This branch handles Tab as well as
                        ' Enter.
                        If Me.SelectSheet().Item(4, Me.SelectSheet().ActivePosition.Row).Enabled Then
                            '貸借は入力可なら貸借にする
                            Me.SelectSheet().ActivePosition = New Position(Me.SelectSheet().ActivePosition.Column + 1, Me.SelectSheet().ActivePosition.Row)
                        Else
                            '貸借は入力不可なら次の行の貸借科目名にする
                            Me.SelectSheet().ActivePosition = New Position(Me.SelectSheet().ActivePosition.Column, Me.SelectSheet().ActivePosition.Row + 1)
                        End If
                        Return
                    End If
                End If
                'アクティブセルが貸借科目名にあるか
                If Me.SelectSheet().ActivePosition.Column.Equals(3) Then
                    'アクティブセルが最終行にあるか
                    If Me.SelectSheet().ActivePosition.Row.Equals(Me.SelectSheet().Rows.Count - 1) Then
                        ' From column 3 on the last row, the cell leaves for the list only when
                        ' column 4 is disabled. When column 4 is enabled, Enter falls through to
                        ' the move into column 4, and Tab does nothing.
                        If Not Me.SelectSheet().Item(4, Me.SelectSheet().ActivePosition.Row).Enabled Then
                            'SHIFTは押されていないか
                            If Not e.Modifiers = Keys.Shift Then
                                Me.lstInyoKamoku.Focus()
                                Return
                            End If
                        End If
                    End If
                End If
                'キーはEnterか
                If e.KeyCode = Keys.Enter Then
                    'アクティブセルの行と列を取得する
                    Dim column As Integer = Me.SelectSheet().ActivePosition.Column
                    ' The last row at CellEnd without Shift already returned above, so row + 1
                    ' here always exists. For example, Enter at CellEnd on row 2 lands on (3, 3).
                    Dim row As Integer = Me.SelectSheet().ActivePosition.Row
                    'アクティブセルは最終列にあるか？
                    If Me.SelectSheet().ActivePosition.Column.Equals(Me.CellEnd) Then
                        'SHIFTは押されていないか
                        If Not e.Modifiers = Keys.Shift Then
                            '押されていなければ次の行の貸借科目名のセルにする
                            Me.SelectSheet().ActivePosition = New Position(3, row + 1)
                        Else
                            '押されているなら一つ左のセルにする
                            Me.SelectSheet().ActivePosition = New Position(column - 1, row)
                        End If
                    ElseIf Me.SelectSheet().ActivePosition.Column.Equals(3) Then
                        '貸借科目名のセルにある時SHIFTは押されていないか
                        If Not e.Modifiers = Keys.Shift Then
                            ' This is the same enabled test on column 4 as the row-0 case, now for
                            ' any row.
                            If Me.SelectSheet().Item(4, row).Enabled Then
                                '貸借は入力可なら貸借にする
                                Me.SelectSheet().ActivePosition = New Position(column + 1, row)
                            Else
                                '貸借は入力不可なら次の行の貸借科目名にする
                                Me.SelectSheet().ActivePosition = New Position(column, row + 1)
                            End If
                        Else
                            ' Row 0 with Shift already returned above, so row - 1 is at least 0.
                            ' The previous row's column 4 decides whether the cell lands on
                            ' CellEnd or on column 3.
                            If Me.SelectSheet().Item(4, row - 1).Enabled Then
                                '貸借は入力可なら一つ上の行の貸借にする
                                Me.SelectSheet().ActivePosition = New Position(Me.CellEnd, row - 1)
                            Else
                                '貸借は入力不可なら前の行の貸借科目名にする
                                Me.SelectSheet().ActivePosition = New Position(3, row - 1)
                            End If
                        End If
                    Else
                        ' Any middle column moves one step, so Shift+Enter from column 4 goes back
                        ' to column 3.
                        If Not e.Modifiers = Keys.Shift Then
                            'SHIFTは押されていなければ一つ右のセルにする
                            Me.SelectSheet().ActivePosition = New Position(column + 1, row)
                        Else
                            '押されているなら一つ左のセルにする
                            Me.SelectSheet().ActivePosition = New Position(column - 1, row)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' A move outside the sheet raises an exception that ends here and only shows a
            ' message.
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：科目シートTab押下時のフォーカス処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 設定科目リストEnter押下時のフォーカス処理
    ''' </summary>
    ''' <remarks>設定科目リストEnter押下時のフォーカス処理</remarks>
    Private Sub lstInyoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles lstInyoKamoku.KeyDown
        ' Enter without Shift moves focus to btnDelete. Shift+Enter returns to the last row of the
        ' selected sheet, at CellEnd when column 4 is enabled and at column 3 otherwise.
        Try
            'ENTER入力するか
            If e.KeyCode = Keys.Enter Then
                If Not e.Modifiers = Keys.Shift Then
                    'shiftは押されていないか
                    Me.btnDelete.Focus()
                Else
                    '最終行の貸借セルは入力可か
                    If Me.SelectSheet().Item(4, Me.SelectSheet().Rows.Count - 1).Enabled Then
                        ' With an empty sheet, Rows.Count - 1 is -1, and the failure ends in the
                        ' catch below.
                        Me.SelectSheet().ActivePosition = New Position(Me.CellEnd, Me.SelectSheet().Rows.Count - 1)
                        Me.SelectSheet().Focus()
                    Else
                        Me.SelectSheet().ActivePosition = New Position(3, Me.SelectSheet().Rows.Count - 1)
                        Me.SelectSheet().Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：設定科目リストEnter押下時のフォーカス処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 表区分のタブを切り替えた際の処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub mstHyoKbnName_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) _
        Handles mstHyoKbnName.SelectedTabChanged
        ' hyoKbn takes the new tab's key through NullReplace.NInt. The list is only emptied here,
        ' not refilled.
        Try
            '表区分のタブキー=選択表区分
            hyoKbn = NullReplace.NInt(Me.mstHyoKbnName.SelectedTab.Key)
            '設定科目リストをクリア
            Me.lstInyoKamoku.Items.Clear()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：表区分の設定処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 設定科目シートでフォーカスが移る際のValidatedイベント処理
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtChohyoInyoKamoku5.Validated, shtChohyoInyoKamoku0.Validated, shtChohyoInyoKamoku1.Validated, _
                                                                                                     shtChohyoInyoKamoku2.Validated, shtChohyoInyoKamoku3.Validated, shtChohyoInyoKamoku4.Validated
        ' Validated repeats the Closing steps but calls IsCheckBeforeUpdate with True and does no
        ' explicit commit. When a check fails it simply returns, because Validated cannot hold
        ' focus.
        Try
            If 0 < Me.SelectSheet().Rows.Count Then
                'アクティブセルの行と列を取得
                columnPoint = Me.SelectSheet().ActivePosition.Column
                rowPoint = Me.SelectSheet().ActivePosition.Row
                '全てのチェックが通らなければ抜ける
                If Not Me.IsCheckBeforeUpdate(True) Then Return

                '内訳ID更新処理
                Me.NaibuUpdate(NullReplace.NInt(Me.SelectSheet().Item(columnPoint, rowPoint).Value))

                '科目コードJOIN用DataTable内容更新処理
                Me.SortKamokuCode(rowPoint)
                ' These steps run in order: NaibuUpdate with the value at the saved position,
                ' SortKamokuCode, colouring, and finally ChangeLstInyoKamoku for the same row.
                Me.SetKamokuSheetColor()
                Me.ChangeLstInyoKamoku(rowPoint)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定科目シートで他のフォーカスに移る前でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
