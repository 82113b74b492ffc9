' Runs the per-report settings screen for the report whose number and name are set through
' ChohyoNumber and ChohyoName; Load reads both, so they must be set before the form loads. Load
' fetches the report's settings through a business-logic gateway, keeps each returned table in a
' form field, trims and builds the sheets, and sets up the kamoku sheet and the F5 key. Closing
' commits the active cell, validates, and writes the settings back. It can cancel the close if
' validation fails. FormClosed then releases the sheets and their controllers, and Disposed
' releases the data tables and result objects. The two KeyDown handlers move focus for Return and
' Tab between the active sheet (SelectSheet), the setting list and the buttons, using CellEnd as
' the last input column.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits frmZaiFwFormBase

#Region "Propaty"

    ''' <summary>
    ''' 帳表番号 P
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            ' Backed by m_ChohyoNumber; Load uses it to fetch the data, to decide whether the 80
            ' extra columns stay, and to decide whether F5 is enabled.
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 帳表名称 P
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ChohyoName() As String
        Get
            ' Backed by m_ChohyoName; in this file it is only used to build the title label during
            ' Load.
            Return m_ChohyoName
        End Get
        Set(ByVal value As String)
            m_ChohyoName = value
        End Set
    End Property

#End Region

#Region "End   Event"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpChohyobetsuSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The gateway is created before the Try, so an exception from its constructor is not
        ' handled by the Catch below.
        Dim logic As New ZaiSpChohyobetsuSetteiBusinessLogicGW()

        Try

            ' In the designer the handler stops here, so no data is fetched and no sheet is
            ' changed at design time.
            If Me.DesignMode Then
                Return
            End If

            ' The title is the report name followed by 設定, so a name "X" gives "X設定"; a Nothing
            ' name gives just "設定".
            lblTitle.Text = String.Format("{0}設定", Me.ChohyoName)

            '払出機能分社対応 20121029 START
            getChohyobetsuSetteiResultData = logic.GetData(Me.UserContext, ChohyoNumber)

            ' Each table of the fetched result is kept in its own field, which the rest of the
            ' form works on; Disposed releases both these fields and the result's members.
            zaiChohyoHyoKbnTBL = getChohyobetsuSetteiResultData.ZaiChohyoHyoKbn
            zaiChohyoOrderTBL = getChohyobetsuSetteiResultData.ZaiChohyoOrder
            zaiChohyoInyoKamokuTBL = getChohyobetsuSetteiResultData.ZaiChohyoInyoKamoku
            zaiKanjoKamokuTBL = getChohyobetsuSetteiResultData.ZaiKanjoKamoku
            zaiGokeiKamokuTBL = getChohyobetsuSetteiResultData.ZaiGokeiKamoku
            zaiBasicInfoTBL = getChohyobetsuSetteiResultData.ZaiBasicInfo
            '払出機能分社対応 20121029 END

            Dim kamokuTaikeiService As New ZaiFwKamokuTaikeiLogicGW
            ' Gets the unused-kamoku check data for this report with Kari0 as the unuse kind; it
            ' is held in mishiteiKamokuData until Disposed releases it.
            mishiteiKamokuData = kamokuTaikeiService.GetChohyoMishiyoKamokuCheckData(Me.UserContext, Me.ChohyoNumber, Zai.Fw.Data.DataDictionary.Pcd001kamokuUnuseKbn.Kari0)

            '再描画を消す。
            RedRawSettei(False)

            '12.14以外はシート（科目１０桁）を削除
            If ChohyoNumber <> 12 AndAlso ChohyoNumber <> 14 Then
                ' CellEnd is lowered first so that ColumnAdd and the key handlers, which all
                ' compare against CellEnd, see the shorter layout. For example, if CellEnd were
                ' 100, it becomes 20, 80 columns are removed starting at column 22, and MaxColumns
                ' becomes 21. Only shtChohyoInyoKamoku0 is trimmed here.
                CellEnd = CellEnd - 80
                shtChohyoInyoKamoku0.RemoveColumn(CellEnd + 2, 80)
                shtChohyoInyoKamoku0.MaxColumns = CellEnd + 1
            End If

            '表区分タブを設定
            Call InitHyoKbnTabSettei()

            'シートの描画を設定
            Call ColumnAdd()

            '' 20140826 障害ID20130429 表示件数制約 帳票出力対象科目より、科目名称を取得し、表示科目設定ボタンの控えのみ、科目コードが無い場合のデータを、帳票出力処理で使用する際に再設定する
            ' 帳表宣言部の定義解消のために必要なカラムを持つデータテーブルを作成する
            kamokuList = New DataTable
            ' Three Integer columns (HyoKbn, Row, KamokuCode) are defined before
            ' InitChoHyoTabSheetSettei runs; the table is released in Disposed.
            kamokuList.Columns.Add("HyoKbn", GetType(Integer))
            kamokuList.Columns.Add("Row", GetType(Integer))
            kamokuList.Columns.Add("KamokuCode", GetType(Integer))

            'シートの備考列のDatasourceを設定

            'タブ数分主がいるためtag番号
            Call InitChoHyoTabSheetSettei()

            'シートの備考列のDatasourceを設定

            'タブ数分主がいるためtag番号
            shtChohyoInyoKamoku0.Controller.IsMoveOnTab = False
            ' All six sheets get the same controller setup: Tab and Enter moves are turned off in
            ' the controller, and the KeyDown handler below moves the active cell for these keys
            ' instead. InitCell is called after the flags are set.
            shtChohyoInyoKamoku0.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku0.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku0.Controller.InitCell()

            shtChohyoInyoKamoku1.Controller.IsMoveOnTab = False
            shtChohyoInyoKamoku1.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku1.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku1.Controller.InitCell()

            shtChohyoInyoKamoku2.Controller.IsMoveOnTab = False
            shtChohyoInyoKamoku2.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku2.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku2.Controller.InitCell()

            shtChohyoInyoKamoku3.Controller.IsMoveOnTab = False
            shtChohyoInyoKamoku3.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku3.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku3.Controller.InitCell()

            shtChohyoInyoKamoku4.Controller.IsMoveOnTab = False
            shtChohyoInyoKamoku4.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku4.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku4.Controller.InitCell()

            shtChohyoInyoKamoku5.Controller.IsMoveOnTab = False
            shtChohyoInyoKamoku5.Controller.IsFocusMoveOnEnter = False
            shtChohyoInyoKamoku5.Controller.IsSubstituteTextEditor = True
            shtChohyoInyoKamoku5.Controller.InitCell()

            ' Turns redraw back on only after all six sheets are built, pairing with the
            ' RedRawSettei(False) call above.
            RedRawSettei(True)

            ' Starts with option 1 selected and option 0 cleared.
            optUnuseKamoku0Kbn = False
            optUnuseKamoku1Kbn = True

            '科目へのシートの設定をする
            shtKamoku.Redraw = False
            ' shtKamoku redraw is held off while it is initialised, coloured and its row
            ' visibility set, and it is turned back on after all three steps.
            Call InitKamokuSheet()               '科目シート初期化
            Call SetKamokuSheetColor()           '科目シートの色設定（背景色、テキストの色～）

            Call SetKamokuRowVisible()           '科目コードが存在するかチェック

            shtKamoku.Redraw = True

            ' Only reports 5 and 6 get an active F5 key labelled 内訳表題; every other report gets a
            ' disabled F5 with empty text.
            If ChohyoNumber.Equals(5) _
            OrElse ChohyoNumber.Equals(6) Then
                uclBaseFunction.F5Enabled = True
                uclBaseFunction.F5KeyText = "内訳表題"
            Else
                uclBaseFunction.F5Enabled = False
                uclBaseFunction.F5KeyText = String.Empty
            End If

        Catch ex As Exception
            ' Any exception in the steps above is shown here and the handler ends, so the steps
            ' after the failing one do not run.
            UIUtil.ShowErrorMessage("帳表別設定画面：Load時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Closingイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpChohyobetsuSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The commit and validation steps run only when the active sheet has rows; UpdateTable
        ' after this block runs in both cases.
        Try

            'DB更新処理
            If 0 < SelectSheet.Rows.Count Then

                ' The active column and row are saved before the CellLeave key action, and
                ' SetKamokuList receives the saved row.
                columnPoint = SelectSheet.ActivePosition.Column

                ' The CellLeave key action that follows commits the cell being edited, so
                ' SetKamokuList and the validation see the typed value and not the old one.
                rowPoint = SelectSheet.ActivePosition.Row

                ' 20141020 画面で入力を開始してアクティブセルに入力されていた値が加算対象の科目でもあったとき対象科目が加算されない不具合を修正 START
                ' 20141007 加算を勘定でも行うよう修正 START
                SelectSheet.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.CellLeave)

                ' 20141013 帳表別設定画面の勘定科目で入力中のセルに「%」が含まれていた場合、表示科目の計算でエラーになる不具合を修正
                ' その他の「%」の後に文字が含まれた値を入力した場合も閉じるように対応
                ' 20141008 保存せず閉じたときに単価、数量等を表示科目に設定できるように修正 START
                SetKamokuList(rowPoint)

                ' If validation fails, the close is cancelled and the handler returns, so neither
                ' NaibuUpdate nor UpdateTable runs and the user stays on the form.
                If IsCheckBeforeUpdate(False) = False Then
                    e.Cancel = True
                    Return
                End If

                ' The active cell's value is converted with NullReplace.NInt before it is passed
                ' to NaibuUpdate; UpdateTable then writes the settings table.
                Call NaibuUpdate(NullReplace.NInt(SelectSheet.ActiveCell.Value))
                ' 20141008 保存せず閉じたときに単価、数量等を表示科目に設定できるように修正 END
                ' 20141007 加算を勘定でも行うよう修正 END
                ' 20141020 画面で入力を開始してアクティブセルに入力されていた値が加算対象の科目でもあったとき対象科目が加算されない不具合を修正 END

            End If

            '帳票別設定テーブルに更新
            Call UpdateTable()

        Catch ex As Exception
            ' An exception is shown and e.Cancel is left as it was, so the close is not cancelled
            ' by an error here.
            UIUtil.ShowErrorMessage("帳表別設定画面：Closing時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' FormClosedイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpChohyobetsuSettei_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The form is hidden first, then each sheet's controller has ClearData and Dispose called
        ' on it before the sheet itself is disposed.
        Try
            ' 画面を非表示にする。
            Me.Visible = False

            '' シート関連
            shtChohyoInyoKamoku0.Controller.ClearData()
            ' The same ClearData-then-Dispose pair is repeated for controllers 0 to 5.
            Call shtChohyoInyoKamoku0.Controller.Dispose()
            shtChohyoInyoKamoku1.Controller.ClearData()
            Call shtChohyoInyoKamoku1.Controller.Dispose()
            shtChohyoInyoKamoku2.Controller.ClearData()
            Call shtChohyoInyoKamoku2.Controller.Dispose()
            shtChohyoInyoKamoku3.Controller.ClearData()
            Call shtChohyoInyoKamoku3.Controller.Dispose()
            shtChohyoInyoKamoku4.Controller.ClearData()
            Call shtChohyoInyoKamoku4.Controller.Dispose()
            shtChohyoInyoKamoku5.Controller.ClearData()
            Call shtChohyoInyoKamoku5.Controller.Dispose()

            '帳票別表示科目設定表示切替用シート関連
            Call mstChohyoInyoKamoku.Dispose()
            ' Each switching sheet is disposed together with its matching mst control.
            Call shtChohyoInyoKamoku0.Dispose()
            Call mstChohyoInyoKamoku0.Dispose()
            Call shtChohyoInyoKamoku1.Dispose()
            Call mstChohyoInyoKamoku1.Dispose()
            Call shtChohyoInyoKamoku2.Dispose()
            Call mstChohyoInyoKamoku2.Dispose()
            Call shtChohyoInyoKamoku3.Dispose()
            Call mstChohyoInyoKamoku3.Dispose()
            Call shtChohyoInyoKamoku4.Dispose()
            Call mstChohyoInyoKamoku4.Dispose()
            Call shtChohyoInyoKamoku5.Dispose()
            Call mstChohyoInyoKamoku5.Dispose()

            '科目表示切替用シート関連
            ' SheetControllerはシートの方でも解放される
            shtKamoku.Controller.ClearData()
            ' shtKamoku follows the same order: controller data cleared, controller disposed, then
            ' the sheet disposed.
            Call shtKamoku.Controller.Dispose()
            Call shtKamoku.Dispose()

            '' 変数のクリア
            shtChohyoInyoKamoku0 = Nothing

            ' The sheet and mst fields are set to Nothing after disposal; an exception above skips
            ' these assignments, because the Catch ends the handler.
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
            ' Errors during release are only shown; the handler ends at the first failing step.
            UIUtil.ShowErrorMessage("帳表別設定画面の終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Disposedイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub frmZaiSpChohyobetsuSettei_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Each table is disposed only if it is not Nothing, so tables that were never loaded are
        ' skipped. The result objects themselves are not checked: if either one is Nothing,
        ' reading its members throws, and the Catch stops the remaining releases.
        Try

            '帳表別設定テーブルアダプタ
            If zaiChohyoHyoKbnTBL IsNot Nothing Then
                ' The six fields were assigned from getChohyobetsuSetteiResultData in Load, and
                ' the same result's members are disposed again further down.
                Call zaiChohyoHyoKbnTBL.Dispose()
            End If
            '払出機能分社対応 20121029 START
            If zaiChohyoOrderTBL IsNot Nothing Then
                Call zaiChohyoOrderTBL.Dispose()
            End If
            If zaiChohyoInyoKamokuTBL IsNot Nothing Then
                Call zaiChohyoInyoKamokuTBL.Dispose()
            End If
            If zaiKanjoKamokuTBL IsNot Nothing Then
                Call zaiKanjoKamokuTBL.Dispose()
            End If
            If zaiGokeiKamokuTBL IsNot Nothing Then
                Call zaiGokeiKamokuTBL.Dispose()
            End If
            If zaiBasicInfoTBL IsNot Nothing Then
                Call zaiBasicInfoTBL.Dispose()
            End If

            ' chohyobetsuSetteiResultData is only read here; it is not set anywhere in this file.
            ' Its delete and insert tables and its other six tables are disposed in turn.
            If chohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku IsNot Nothing Then
                Call chohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku.Dispose()
            End If
            If chohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku IsNot Nothing Then
                Call chohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiBasicInfo IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiBasicInfo.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiChohyoHyoKbn IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiChohyoHyoKbn.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiChohyoInyoKamoku IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiChohyoInyoKamoku.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiChohyoOrder IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiChohyoOrder.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiGokeiKamoku IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiGokeiKamoku.Dispose()
            End If
            If chohyobetsuSetteiResultData.ZaiKanjoKamoku IsNot Nothing Then
                Call chohyobetsuSetteiResultData.ZaiKanjoKamoku.Dispose()
            End If

            ' The result fetched in Load is released member by member in the same order as the set
            ' above.
            If getChohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku.Dispose()
            End If
            If getChohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiBasicInfo IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiBasicInfo.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiChohyoHyoKbn IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiChohyoHyoKbn.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiChohyoInyoKamoku IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiChohyoInyoKamoku.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiChohyoOrder IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiChohyoOrder.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiGokeiKamoku IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiGokeiKamoku.Dispose()
            End If
            If getChohyobetsuSetteiResultData.ZaiKanjoKamoku IsNot Nothing Then
                Call getChohyobetsuSetteiResultData.ZaiKanjoKamoku.Dispose()
            End If

            '大科目未使用
            If mishiteiKamokuData IsNot Nothing Then
                ' The check data from GetChohyoMishiyoKamokuCheckData is released here.
                Call mishiteiKamokuData.Dispose()
            End If

            ' 20140826 障害ID20130429 表示件数制約 帳票宣言部で定義する科目のデータテーブル（プロパティ）を解放
            If kamokuList IsNot Nothing Then
                ' The three-column table built in Load is released here.
                kamokuList.Dispose()
            End If

            ' After disposal, every field and result member is set to Nothing; the result objects
            ' themselves are cleared last, after their members.
            zaiChohyoHyoKbnTBL = Nothing
            zaiChohyoOrderTBL = Nothing
            zaiChohyoInyoKamokuTBL = Nothing
            zaiKanjoKamokuTBL = Nothing
            zaiGokeiKamokuTBL = Nothing
            zaiBasicInfoTBL = Nothing

            '設定データ
            chohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku = Nothing
            chohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku = Nothing
            chohyobetsuSetteiResultData.ZaiBasicInfo = Nothing
            chohyobetsuSetteiResultData.ZaiChohyoHyoKbn = Nothing
            chohyobetsuSetteiResultData.ZaiChohyoInyoKamoku = Nothing
            chohyobetsuSetteiResultData.ZaiChohyoOrder = Nothing
            chohyobetsuSetteiResultData.ZaiGokeiKamoku = Nothing
            chohyobetsuSetteiResultData.ZaiKanjoKamoku = Nothing
            ' The result object is released only after all eight of its members have been set to
            ' Nothing.
            chohyobetsuSetteiResultData = Nothing

            '帳票別設定データ
            getChohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku = Nothing
            getChohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku = Nothing
            getChohyobetsuSetteiResultData.ZaiBasicInfo = Nothing
            getChohyobetsuSetteiResultData.ZaiChohyoHyoKbn = Nothing
            getChohyobetsuSetteiResultData.ZaiChohyoInyoKamoku = Nothing
            getChohyobetsuSetteiResultData.ZaiChohyoOrder = Nothing
            getChohyobetsuSetteiResultData.ZaiGokeiKamoku = Nothing
            getChohyobetsuSetteiResultData.ZaiKanjoKamoku = Nothing
            ' The result fetched in Load is cleared last, after its eight members.
            getChohyobetsuSetteiResultData = Nothing

            '大科目未使用
            mishiteiKamokuData = Nothing
            ' mishiteiKamokuData has already been set to Nothing, and kamokuList is cleared here.
            kamokuList = Nothing

            '科目の行引きセルの変わりに使用
            'キー：大科目の名称と中科目の名称
            '要素：行番号(科目リストの中でいうモノ)
            kamokuRowHash.Clear()
            ' The hash is emptied before its reference is dropped.
            kamokuRowHash = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面の画面解放時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 表示科目設定、設定科目、科目使用の科目シートのキー処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 1.上記のシートでEnterキーを押した時、F6ボタンに移動
    ''' </remarks>
    Private Sub shtChohyoInyoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles shtChohyoInyoKamoku4.KeyDown, shtChohyoInyoKamoku0.KeyDown, _
            shtChohyoInyoKamoku1.KeyDown, shtChohyoInyoKamoku2.KeyDown, _
            shtChohyoInyoKamoku3.KeyDown, shtChohyoInyoKamoku5.KeyDown

        ' One handler serves all six sheets, but it reads SelectSheet and not sender. It acts only
        ' on Return or Tab, and only when the sheet has rows.
        Try
            If e.KeyCode = Keys.Return OrElse e.KeyCode = Keys.Tab Then
                If 0 < SelectSheet.Rows.Count Then
                    '行足す処理
                    '現在のポジションを取得する
                    Dim nowPos As GrapeCity.Win.ElTabelle.Position = SelectSheet.ActivePosition
                    ' At the last input column of the last row: without Shift, focus leaves for
                    ' the setting list. Shift+Return moves one column left, and Shift+Tab changes
                    ' nothing. The handler then returns.
                    If nowPos.Column.Equals(CellEnd) Then
                        If SelectSheet.ActivePosition.Row.Equals(SelectSheet.Rows.Count - 1) Then
                            If e.Modifiers <> Keys.Shift Then
                                'F6ボタンへフォーカスを移動させます
                                lstInyoKamoku.Focus()
                            Else
                                If e.KeyCode = Keys.Return Then
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SelectSheet.ActivePosition.Column - 1, SelectSheet.ActivePosition.Row)
                                End If
                            End If
                            Return
                        End If
                    End If

                    '区分列
                    If nowPos.Column.Equals(3) Then
                        ' In column 3 of row 0: Shift sends focus to mstHyoKbnName. Otherwise the
                        ' cell moves right to column 4 if that cell is enabled, or else down to
                        ' column 3 of row 1.
                        If SelectSheet.ActivePosition.Row.Equals(0) Then
                            If e.Modifiers = Keys.Shift Then
                                mstHyoKbnName.Focus()
                            Else
                                If SelectSheet.Item(4, SelectSheet.ActivePosition.Row).Enabled Then
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SelectSheet.ActivePosition.Column + 1, SelectSheet.ActivePosition.Row)
                                Else
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SelectSheet.ActivePosition.Column, SelectSheet.ActivePosition.Row + 1)
                                End If

                            End If
                            Return
                        End If
                    End If

                    ' In column 3 of the last row, with column 4 disabled and no Shift, there is
                    ' no next input cell, so focus goes to the setting list.
                    If SelectSheet.ActivePosition.Column.Equals(3) Then
                        If SelectSheet.ActivePosition.Row.Equals(SelectSheet.Rows.Count - 1) Then
                            If Not SelectSheet.Item(4, SelectSheet.ActivePosition.Row).Enabled _
                            AndAlso e.Modifiers <> Keys.Shift Then
                                'F6ボタンへフォーカスを移動させます
                                lstInyoKamoku.Focus()
                                Return
                            End If
                        End If
                    End If

                    ' Only Return moves the cell from here on; a Tab that reaches this point
                    ' changes nothing in this handler.
                    If e.KeyCode = Keys.Return Then

                        Dim kamokuColumn As Integer = SelectSheet.ActivePosition.Column
                        ' kamokuColumn and oldColumn start with the same value; only kamokuColumn
                        ' is moved in the column-3 branch.
                        Dim oldColumn As Integer = SelectSheet.ActivePosition.Column
                        Dim oldRow As Integer = SelectSheet.ActivePosition.Row

                        ' From the last column, Return wraps to column 3 of the next row (with
                        ' CellEnd 20 at row 5 it goes to (3, 6)); Shift+Return goes one column
                        ' left.
                        If SelectSheet.ActivePosition.Column.Equals(CellEnd) Then
                            If e.Modifiers <> Keys.Shift Then
                                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, SelectSheet.ActivePosition.Row + 1)
                            Else
                                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(kamokuColumn - 1, oldRow)
                            End If


                        ElseIf SelectSheet.ActivePosition.Column.Equals(3) Then
                            ' Without Shift, the cell moves right to column 4 when it is enabled;
                            ' otherwise it stays in column 3 and moves down a row.
                            If e.Modifiers <> Keys.Shift Then
                                If SelectSheet.Item(4, oldRow).Enabled Then

                                    '科目入力位置を表す列をセット
                                    kamokuColumn = kamokuColumn + 1
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(kamokuColumn, oldRow)

                                Else
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(oldColumn, oldRow + 1)
                                End If

                            Else
                                ' Shift+Return from column 3 goes to the previous row, ending at
                                ' CellEnd if that row's column 4 is enabled, or at column 3 if
                                ' not. Row 0 in column 3 has already returned above, so oldRow - 1
                                ' is never negative here.
                                If SelectSheet.Item(4, oldRow - 1).Enabled Then

                                    '科目入力位置を表す列をセット
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CellEnd, oldRow - 1)

                                Else
                                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, oldRow - 1)
                                End If

                            End If
                        Else
                            ' Any other column steps one column right, or one column left with
                            ' Shift; for example, Shift+Return from column 4 lands on column 3.
                            If e.Modifiers <> Keys.Shift Then
                                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(kamokuColumn + 1, oldRow)
                            Else
                                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(kamokuColumn - 1, oldRow)
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：科目シートTab押下時のフォーカス処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F6 追加ボタンから設定科目へのキー処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 1.F6ボタンでシフト押下の時、一番下のセルを選択
    ''' 2.F6ボタンでEnterキーを押した時、F3ボタンに移動
    ''' </remarks>
    Private Sub lstInyoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles lstInyoKamoku.KeyDown

        ' Only Return is handled; other keys fall through with no effect here.
        Try

            If e.KeyCode = Keys.Return Then

                ' Without Shift, focus goes forward to btnDelete; with Shift, it goes back into
                ' the sheet.
                If e.Modifiers <> Keys.Shift Then
                    'F1ボタンへフォーカスを移動させます
                    btnDelete.Focus()
                Else
                    'シートの最終行から0行目の場合の処理
                    If 0 < SelectSheet.Rows.Count Then
                        ' Going back lands on the last row: at CellEnd when that row's column 4 is
                        ' enabled, otherwise at column 3. With no rows, focus goes to
                        ' mstHyoKbnName instead.
                        If SelectSheet.Item(4, SelectSheet.Rows.Count - 1).Enabled Then
                            'シートの最後の行にフォーカスを移動させます
                            SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CellEnd, SelectSheet.Rows.Count - 1)
                            SelectSheet.Focus()
                        Else
                            SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, SelectSheet.Rows.Count - 1)
                            SelectSheet.Focus()
                        End If

                    Else
                        '19行目にフォーカスを移動させます
                        mstHyoKbnName.Focus()
                    End If

                End If

            End If
        Catch ex As Exception
            ' Focus errors are shown, and the focus stays wherever it was when the error occurred.
            UIUtil.ShowErrorMessage("帳表別設定画面：設定科目リストEnter押下時のフォーカス処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
