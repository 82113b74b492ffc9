' A modal dialog copies a chosen set of sub-accounts onto other accounts in one step. Load fills
' the sub-account sheet with the selected items sorted by code and prepares the account sheet. The
' account sheet works with a popup guide: the guide opens when a cell is entered, closes when it
' is left, and searches by the IME reading. Account codes are checked on cell leave, on Validating
' and on F10, and the isError flag stops these checks from re-entering each other. F10 copies the
' master rows of the sub-accounts still on the sheet, sends them with the target accounts'
' internal IDs to the copy service, and closes the dialog with OK.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports zNRNS = Jalnorex.Ixvorio.Framework.Library.NullReplace

''' <summary>
''' 補助科目一括登録画面のフォームのクラス
''' </summary>
''' <history>
'''  2008/09/26    Y#0043363 ツールバー共通化対応
'''  2008/11/18    Y#0044794 ツールバー共通化対応(調査結果反映)
''' </history>
Public Class frmZaiMsHojoIkkatsuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "内部変数"

    ''' <summary>
    ''' Set only by OpenGuide and cleared when the guide closes. While it is True, the IME result
    ''' handler redirects the typed reading into a guide search.
    ''' </summary>
    Dim isGuideOpen As Boolean = False                                                                  '勘定科目選択ガイドの開閉情報
    ''' <summary>
    ''' WithEvents lets Load replace this with the account sheet's own IME handler, which moves the
    ''' ResultString subscription to that sheet.
    ''' </summary>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler                                '勘定科目シートクリック時のIME制御用

    ''' <summary>
    ''' While True, Validating and LeaveCell skip the account-existence check. It is raised only
    ''' around a focus move to the sub-account sheet, so that the validation fired by that move does
    ''' not show the same error twice.
    ''' </summary>
    Private isError As Boolean = False
    ''' <summary>
    ''' Stays -1 when Load finds no account for this role. Otherwise it holds the single code that
    ''' IsKamokuErr rejects whatever the project setting.
    ''' </summary>
    Private m_shokutiKamokuCode As Integer = -1
    ''' <summary>
    ''' Stays -1 when the lookup returns no row. Its code is rejected only when project management
    ''' is enabled in the basic info.
    ''' </summary>
    Private m_miseikojishishutsuKamokuCode As Integer = -1
    ''' <summary>
    ''' Accounts in this range are rejected when project management is on and the account's own
    ''' ProjectShiyoKbn flag is set. IsKamokuErr searches it with a kamokucode filter.
    ''' </summary>
    Private m_rangeSeizogenka As Fw.Data.ZaiKanjoKamokuData
    ''' <summary>
    ''' Replaced in Load. IsKamokuErr reads only its first M_ZaiBasicInfo row, so that table must
    ''' have at least one row.
    ''' </summary>
    Private m_basicInfoData As Fw.Data.ZaiBasicInfoData = New Fw.Data.ZaiBasicInfoData()

    ''' <summary>
    ''' Sub-account master data loaded once in Load. F10 looks up the full rows to copy in this data
    ''' by office, client, account and sub-account internal IDs.
    ''' </summary>
    Private dsHojoKamoku As Fw.Data.ZaiHojoKamokuData                                                   'DSオブジェクト

#End Region

#Region "パブリックプロパティ"
    ''' <summary>
    ''' The caller must assign this before the form loads, because Load sizes the sheet from its
    ''' length. SortSelectedHojoInfo reorders its elements' contents in place.
    ''' </summary>
    Private m_SelectedHojoInfo() As Data.ZaiMsSelectedHojoInfoData                                      '一覧から出された補助科目情報のポインタ変数

    ''' <summary>
    ''' 設定された補助科目情報のパラメータを取得および設定します。
    ''' </summary>
    ''' <value>選択された補助科目情報のパラメータ</value>
    ''' <returns>選択された補助科目情報のパラメータ</returns>
    Public Property SelectedHojoInfo() As Data.ZaiMsSelectedHojoInfoData()
        'パラメータの取得
        Get
            ' Returns the stored array reference itself, so sorting through this property changes
            ' the objects the caller passed in.
            Return m_SelectedHojoInfo
        End Get

        'パラメータの設定
        Set(ByVal Value As Data.ZaiMsSelectedHojoInfoData())
            m_SelectedHojoInfo = Value
        End Set
    End Property
#End Region

#Region "パブリック変数"

    Dim m_UchiwakeshoSiyoKbn As Integer                                                                 '内訳書使用区分
    Dim m_ShiharaiChoshoShiyoKbn As Integer                                                             '支払調書使用区分

#End Region

#Region "イベント"
    ''' <summary>
    ''' Loads master data and special-account codes first, then initialises both sheets. The
    ''' sub-account sheet gets exactly one row per selected item, and redrawing is suspended while
    ''' rows are filled.
    ''' </summary>
    Private Sub frmZaiMsHojoIkkatsuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dgdHojoKamoku.Redraw = False

            'マスタデータ格納オブジェクトの作成
            Dim ZaiMsHojoListBusinessLogicGW As New ServiceGateway.ZaiMsHojoListBusinessLogicGW
            ' The copy step in F10 needs these master rows, so they are fetched before anything is
            ' shown.
            dsHojoKamoku = ZaiMsHojoListBusinessLogicGW.GetData(Me.UserContext).ZaiHojoKamokuData
            Dim ZaiFwKanjoKamokuLogicGW As New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW()
            Dim dsKamoku As Fw.Data.ZaiKanjoKamokuData
            dsKamoku = ZaiFwKanjoKamokuLogicGW.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "ShokuchiKanjo")
            If Not dsKamoku Is Nothing AndAlso 0 < dsKamoku.M_ZaiKanjoKamoku.Rows.Count Then
                ' Only the first returned row is used when an element ID maps to several accounts.
                m_shokutiKamokuCode = dsKamoku.M_ZaiKanjoKamoku(0).KamokuCode
            End If
            dsKamoku = ZaiFwKanjoKamokuLogicGW.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "MiseiKojiShisyutsukin")
            If Not dsKamoku Is Nothing AndAlso 0 < dsKamoku.M_ZaiKanjoKamoku.Rows.Count Then
                m_miseikojishishutsuKamokuCode = dsKamoku.M_ZaiKanjoKamoku(0).KamokuCode
            End If
            m_rangeSeizogenka = ZaiFwKanjoKamokuLogicGW.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "RangeSeizogenka")
            Dim logicBasic As New Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
            m_basicInfoData = logicBasic.GetBasicInfoData(Me.UserContext)
            ' Releases the gateway reference. m_rangeSeizogenka holds its own data set, so it
            ' keeps its value.
            ZaiFwKanjoKamokuLogicGW = Nothing

            '使用勘定科目一覧のIMEオブジェクトの取得
            furigana = Me.dgdKanjoKamoku.Ime

            'ガイドの初期化
            Me.guiKamokuGuide.InitializeGuide()

            '行数と１行目にデータを表示する
            Me.dgdHojoKamoku.MaxMRows = SelectedHojoInfo.Length()

            '補助科目シートの初期化
            Me.dgdHojoKamoku.Controller.InitSheet()
            ' Turns off the sheets' built-in Enter/Tab movement, because the KeyDown handlers
            ' below route these keys between the two sheets.
            Me.dgdHojoKamoku.Controller.IsFocusMoveOnEnter = False
            Me.dgdHojoKamoku.Controller.IsMoveOnTab = False
            ' Enables editing through the substitute text editor in the account sheet, which is
            ' where IME input arrives.
            Me.dgdKanjoKamoku.Controller.IsSubstituteTextEditor = True

            '使用勘定科目一覧シートの初期化
            Me.dgdKanjoKamoku.Controller.InitSheet()
            Me.dgdKanjoKamoku.Controller.IsFocusMoveOnEnter = False
            Me.dgdKanjoKamoku.Controller.IsMoveOnTab = False

            '選択された補助科目をカンタンコード序で並び替える
            SortSelectedHojoInfo()
            Dim i As Integer
            '一覧から選択された補助科目をシートに表示する
            For i = 0 To SelectedHojoInfo.Length() - 1
                ' Column 0 holds the code, which F10 later matches against HojoCode to find which
                ' selected items are still on the sheet.
                Me.dgdHojoKamoku.Item(i, 0, 0).Text = SelectedHojoInfo(i).HojoCode()
                Me.dgdHojoKamoku.Item(i, 1, 0).Text = SelectedHojoInfo(i).HojoName()
            Next i
            '再描画
            Me.dgdHojoKamoku.Redraw = True
        Catch ex As Exception
            ' Any failure in loading, for example an unassigned SelectedHojoInfo, ends up here as
            ' a message and the dialog stays open.
            UIUtil.ShowErrorMessage("補助科目一括登録のロード処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' FURIGANA_ResultString()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>IMEを制御します。
    ''' </remarks>
    ''' <history>
    '''  2009/11/25    UR 勘定科目セルで全角原文に戻った際に半角かなに変わってしまう
    '''  2009/12/03    障害管理_0016275　日本語入力オプション切り替え
    '''  2009/12/04    障害管理_0016292	補助科目一括登録・補助科目即時登録で全角かな入力後、全角カタカナに切り替え、文字列を選択して
    ''' </history>
    Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As ResultStringEventArgs) Handles furigana.ResultString
        ' Fires when IME conversion commits a string.
        Try
            ' When the guide is open, the converted text is discarded and the guide is searched by
            ' the reading typed before conversion.
            If Me.isGuideOpen = True Then
                'ひらがな変換文字が表示された場合
                'セルの値を削除する
                Me.dgdKanjoKamoku.ActiveCell.Text = ""
                'ガイドをかな漢字変換する前の値で検索
                Me.guiKamokuGuide.SearchGuide(e.ReadString)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("補助科目シートでIME入力を行う時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_Enter()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シートにフォーカスが入った時の処理</remarks>
    Private Sub dgdKanjoKamoku_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles dgdKanjoKamoku.Enter
        ' Keeps the active cell highlighted while the popup guide holds visual focus.
        Try
            Me.dgdKanjoKamoku.KeepHighlighted = True
            ' The guide must know the target cell before it opens, because its selection is
            ' written back to the active cell when it closes.
            Me.guiKamokuGuide.TargetMRowSheetPosition = Me.dgdKanjoKamoku.ActivePosition
            OpenGuide()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シートにフォーカスが移動した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	dgdKanjoKamoku_EnteredCell()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シート内でフォーカスが入った時の処理</remarks>
    Private Sub dgdKanjoKamoku_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles dgdKanjoKamoku.EnteredCell
        ' Runs on every cell change inside the sheet, so the guide is retargeted and reopened row
        ' by row, while Enter only covers the first entry into the sheet.
        Try
            Me.guiKamokuGuide.TargetMRowSheetPosition = Me.dgdKanjoKamoku.ActivePosition
            OpenGuide()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シート内にフォーカスが移動した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_Leave()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シートからフォーカスが抜けた時の処理</remarks>
    Private Sub dgdKanjoKamoku_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles dgdKanjoKamoku.Leave

        ' The reverse of OpenGuide: the guide is removed and the guide-page keys SF2/SF3 are
        ' hidden and disabled.
        Try
            Me.dgdKanjoKamoku.KeepHighlighted = False
            'ガイドの削除
            Me.guiKamokuGuide.DeleteGuide()
            '案内前進・案内後退ファンクションボタンのイベントを削除し、使用不可にする
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シートからフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_leaveCell()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シートのセルからフォーカスが外れた時の処理</remarks>
    Private Sub dgdKanjoKamoku_LeaveCell(ByVal sender As Object, ByVal e As MLeaveCellEventArgs) Handles dgdKanjoKamoku.LeaveCell
        ' e.Cancel keeps the cursor in the current cell, so a bad code blocks leaving it.
        Try
            '入力された勘定科目コードが存在するかをチェックする
            If Me.isError = False AndAlso IsKamokuErr() = True Then
                e.Cancel = True
                Me.isError = True
                dgdHojoKamoku.Focus()
                Me.isError = False
                Me.dgdKanjoKamoku.Controller.SetCellError(Me.dgdKanjoKamoku.ActivePosition)
                Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                Me.dgdKanjoKamoku.Focus()
                Return
            End If
            ' Runs even when isError is set. It also normalises the active cell's text before
            ' comparing.
            If IsDuplicationKamokuCode() Then
                e.Cancel = True
                Return
            End If
            'ガイドの削除
            Me.guiKamokuGuide.DeleteGuide()

            '案内前進・案内後退ファンクションボタンのイベントを削除し、使用不可にする
            uclBaseFunction.SF2KeyText = String.Empty
            ' Done only when both checks pass, so a rejected cell keeps its guide and keys.
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シート内でセルからフォーカスが抜ける時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any non-empty code row has no internal ID (-1 from the guide) or when the
    ''' active row's code is a forbidden special account. Blank rows are ignored, so an empty sheet
    ''' passes.
    ''' </summary>
    Private Function IsKamokuErr() As Boolean
        '入力された勘定科目コードが存在するかをチェックする
        Dim i As Integer = 0
        Dim kamoku_code As String
        Dim kamoku_naibuid As Integer
        For i = 0 To Me.dgdKanjoKamoku.MaxMRows - 1
            '勘定科目コードを取得
            kamoku_code = Me.dgdKanjoKamoku(i, 0, 0).Text.Trim()
            If kamoku_code = String.Empty Then Continue For

            'DgdKanjoKamokuに入力された勘定科目コードに対応する勘定科目内部Id
            kamoku_naibuid = Me.guiKamokuGuide.GetKamokuNaibuID(zNRNS.NInt(kamoku_code))
            'DgdKanjoKamokuに入力された勘定科目コードが存在しない場合
            If kamoku_naibuid = -1 Then
                Return True
            End If
        Next
        '選択された勘定科目は諸口勘定・未成工事支出金の場合
        If Me.m_shokutiKamokuCode.Equals(zNRNS.NInt(Me.dgdKanjoKamoku.Item(Me.dgdKanjoKamoku.ActivePosition.MRow, 0, 0).Text)) Then
            Return True
        End If
        'プロジェクト使用区分
        If m_basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
            If Me.m_miseikojishishutsuKamokuCode.Equals(zNRNS.NInt(Me.dgdKanjoKamoku.Item(Me.dgdKanjoKamoku.ActivePosition.MRow, 0, 0).Text)) Then
                Return True
            End If
        End If
        'プロジェクト使用区分
        If m_basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
            ' DataTable.Select with a numeric filter. An empty result means the code is outside
            ' the range, and the code is accepted.
            Dim selectedrow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() _
                                        = m_rangeSeizogenka.M_ZaiKanjoKamoku.Select("kamokucode = " & zNRNS.NInt(Me.dgdKanjoKamoku.Item(Me.dgdKanjoKamoku.ActivePosition.MRow, 0, 0).Text))
            If selectedrow.Length > 0 Then
                ' Only the first matching row's flag is checked.
                If selectedrow(0).ProjectShiyoKbn = True Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' Finds the first pair of equal non-empty codes in column 0. It marks the later row of the
    ''' pair, shows the message and moves the active cell there. Example: if rows 1 and 4 both hold
    ''' "100", row 4 is flagged and True is returned.
    ''' </summary>
    Private Function IsDuplicationKamokuCode() As Boolean
        Dim kamokucodestr As String = Me.dgdKanjoKamoku.ActiveCell.Text.Trim()
        ' NInt's result is held as a string, so the compare below is between the typed text and
        ' the text of its integer form.
        Dim kamokucodeint As String = zNRNS.NInt(kamokucodestr)

        ' When the two texts differ, the active cell and column 0 of its row are overwritten with
        ' the integer form. Duplicates are then compared on that form.
        If kamokucodestr <> String.Empty AndAlso kamokucodestr <> kamokucodeint Then
            Me.dgdKanjoKamoku.ActiveCell.Text = kamokucodeint
            Me.dgdKanjoKamoku.Item(Me.dgdKanjoKamoku.ActivePosition.MRow, 0, 0).Text = kamokucodeint
        End If

        '入力された勘定科目コードはすでに存在していることかをチェックする
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim dupKamoku1 As String
        Dim dupKamoku2 As String
        ' Each unordered pair (i, j) with i < j is visited once, so the scan is quadratic in the
        ' row count.
        For i = 0 To Me.dgdKanjoKamoku.MaxMRows - 2
            For j = i + 1 To Me.dgdKanjoKamoku.MaxMRows - 1
                '勘定科目コードを取得
                dupKamoku1 = Me.dgdKanjoKamoku.Item(i, 0, 0).Text.Trim()
                dupKamoku2 = Me.dgdKanjoKamoku.Item(j, 0, 0).Text.Trim()
                ' A blank first code skips the whole inner pass. A blank second code skips only
                ' that pair.
                If Not dupKamoku1.Equals("") Then
                    If dupKamoku2.Equals("") Then Continue For

                    'DgdKanjoKamokuに入力された勘定科目コードがすでに存在する場合
                    If dupKamoku1.Equals(dupKamoku2) Then
                        Dim pos As New MPosition(j, 0, 0)
                        Me.dgdKanjoKamoku.Controller.SetCellError(pos)
                        Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKanjoCode", "", "", "", "", "", "")
                        ' Moving the active position puts the user on the duplicate that must be
                        ' changed.
                        Me.dgdKanjoKamoku.ActivePosition = pos
                        Return True
                    End If
                End If
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_Validating()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シートでセルからフォーカスが外れた時の値のチェック処理</remarks>
    Private Sub dgdKanjoKamoku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgdKanjoKamoku.Validating
        ' Unlike LeaveCell, this path does not cancel on a bad code. It only marks the cell and
        ' returns focus, and only a duplicate sets e.Cancel.
        If Me.isError = False AndAlso IsKamokuErr() = True Then
            Me.dgdKanjoKamoku.Controller.SetCellError(Me.dgdKanjoKamoku.ActivePosition)
            Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.dgdKanjoKamoku.Focus()
        End If
        If IsDuplicationKamokuCode() Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' 	frmZaiFwKamokuGuide1_Close()
    ''' </summary>
    ''' <param name="SelectData">ガイドで選択されたデータ</param>
    ''' <param name="IsOKClose">OKで閉じたかどうか</param>
    ''' <remarks>案内を閉じたときの処理を行う</remarks>
    Private Sub frmZaiFwKamokuGuide1_Close(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) _
                                           Handles guiKamokuGuide.GuideClose
        ' Handles the guide closing either way. The open flag is always cleared, and a value is
        ' written back only on OK.
        Try
            '選択された勘定科目コードを初期化
            Dim dr_code As Object
            'カレント位置を取得
            Dim icurpos As New MPosition
            ' The row is captured before any write so that the move below is relative to the row
            ' the guide was filling.
            icurpos = Me.dgdKanjoKamoku.ActivePosition()
            Dim mrow As Integer = icurpos.MRow

            Me.isGuideOpen = False
            'ガイドでOKを押した場合
            If IsOKClose = True Then
                'すでにセル外に抜けている場合は処理を行わない
                If Me.dgdKanjoKamoku.Focused = False Then Return
                ' The first column of the first row of the guide's first table is taken as the
                ' account code.
                dr_code = SelectData.Tables(0).Rows(0)(0)
                'セルに勘定科目コードを表示
                Me.dgdKanjoKamoku.ActiveCell.Value = zNRNS.NStr(dr_code)
                'カレントポジションをセットする
                If (mrow.Equals(Me.dgdKanjoKamoku.MaxMRows - 1)) Then
                    icurpos = New MPosition(0, 0, 0)
                    Me.dgdHojoKamoku.ActivePosition = icurpos
                    Me.dgdHojoKamoku.Focus()
                Else
                    icurpos = New MPosition(mrow + 1, 0, 0)
                    Me.dgdKanjoKamoku.ActivePosition = icurpos
                    Me.dgdKanjoKamoku.Focus()
                End If
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("勘定科目ポップアップガイドを閉じた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_CellValueChanged()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>科目コードセルの値の変更設定</remarks>
    Private Sub dgdKanjoKamoku_CellValueChanged(ByVal sender As Object, ByVal e As MCellValueChangedEventArgs) _
                            Handles dgdKanjoKamoku.CellValueChanged

        '科目名称
        Dim kmk_name As String
        ' Keeps the name column in step with the code column whenever a code changes, including
        ' changes made by the guide, by Enter or by normalisation.
        Dim idx_row As Integer

        ' Only edits to column 0 trigger the lookup.
        Try
            'インデックス：科目コード列の場合
            If e.Position.Column = 0 Then

                'カレントのインデックス(行)
                idx_row = Me.dgdKanjoKamoku.ActivePosition.MRow

                '科目名称
                kmk_name = Me.guiKamokuGuide.GetKamokuName _
                           (Me.guiKamokuGuide.GetKamokuNaibuID(zNRNS.NInt(Me.dgdKanjoKamoku.Item(idx_row, 0, 0).Text)))

                '科目名称を設定
                Me.dgdKanjoKamoku.Item(idx_row, 1, 0).Text() = kmk_name
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コードの値が変化した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdHojoKamoku_KeyDown()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>補助科目シートのキー操作の設定処理</remarks>
    Private Sub dgdHojoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                   Handles dgdHojoKamoku.KeyDown
        ' Gives Tab and Enter the same meaning on this sheet: move one row, and cross to the
        ' account sheet at either end.
        Try
            'カレント位置を取得
            Dim icurpos As New MPosition
            icurpos = Me.dgdHojoKamoku.ActivePosition()
            Dim mrow As Integer = icurpos.MRow
            'Tabキー押下 or Enterキー押下
            If (e.KeyCode.Equals(Keys.Tab)) Or (e.KeyCode.Equals((Keys.Enter))) Then
                'シフトキー押下以外の場合
                If e.Shift.Equals(False) Then
                    'カレント位置が最下行の場合
                    If mrow.Equals(Me.dgdHojoKamoku.MaxMRows - 1) Then

                        '使用勘定科目一覧シートの最上段の選択モードをセルモードに変更する
                        Me.dgdKanjoKamoku.ActivePosition = New MPosition(0, 0, 0)
                        ' From the last sub-account row, forward movement continues at the first
                        ' account row.
                        Me.dgdKanjoKamoku.Focus()
                    Else
                        '次行へ移動
                        Me.dgdHojoKamoku.KeyAction(MKeyAction.Down)
                    End If
                    ' Marked handled so that the sheet's default key action does not run after the
                    ' custom move.
                    e.Handled = True
                ElseIf e.Shift.Equals(True) Then  'シフトキー押下の場合
                    'カレント位置が最上行の場合
                    If mrow.Equals(0) Then
                        '使用勘定科目一覧シートの最下段の選択モードをセルモードに変更する
                        Me.dgdKanjoKamoku.ActivePosition = New MPosition(Me.dgdKanjoKamoku.MaxMRows - 1, 0, 0)
                        ' From the first sub-account row, backward movement wraps to the last
                        ' account row, making the two sheets one loop.
                        Me.dgdKanjoKamoku.Focus()
                    Else
                        '前行へ移動
                        Me.dgdHojoKamoku.KeyAction(MKeyAction.Up)
                    End If
                    e.Handled = True
                End If
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("補助科目シートでキーが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 	Me.dgdKanjoKamoku_KeyDown()
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>勘定科目シートのキー操作の設定処理</remarks>
    ''' <history>
    '''  2009/01/07    UR 使用勘定科目一覧シートのReturnキー押下処理
    '''  2009/02/03    UR 勘定科目シートの仕様変更
    '''  2009/12/03    障害管理_0016275　日本語入力オプション切り替え
    '''  2009/12/04    障害管理_0016292	補助科目一括登録・補助科目即時登録で全角かな入力後、全角カタカナに切り替え、文字列を選択して
    '''  2010/02/12
    '''                  - [障害ログ：16633]同一科目・別補助の転記で下に移動方向が途中でへんわする
    ''' </history>
    Private Sub dgdKanjoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                  Handles dgdKanjoKamoku.KeyDown
        ' Tab and Enter behave differently here. Tab is handled only at the sheet's edges, and
        ' Enter moves row by row after taking the guide's focused entry.
        Try
            'カレント位置を取得
            Dim icurpos As New MPosition
            icurpos = Me.dgdKanjoKamoku.ActivePosition()
            Dim mrow As Integer = icurpos.MRow

            'Tabキー
            If (e.KeyCode.Equals(Keys.Tab)) Then
                'シフトキー押下以外の場合
                If e.Shift.Equals(False) Then
                    'カレント位置が最下行の場合
                    If mrow.Equals(Me.dgdKanjoKamoku.MaxMRows - 1) Then
                        'フォーカスを補助科目シートの最上段の選択モードに移動
                        Me.dgdHojoKamoku.ActivePosition = New MPosition(0, 0, 0)
                        ' Only at the last row does Tab cross to the sub-account sheet. Elsewhere
                        ' the key is left unhandled, so the sheet's default Tab behaviour runs.
                        Me.dgdHojoKamoku.Focus()
                    End If
                ElseIf e.Shift.Equals(True) Then  'シフトキー押下の場合
                    'カレント位置が最上行の場合
                    If mrow.Equals(0) Then
                        'フォーカスを補助科目シートの最下段に移動
                        Me.dgdHojoKamoku.ActivePosition = New MPosition(Me.dgdHojoKamoku.MaxMRows - 1, 0, 0)
                        Me.dgdHojoKamoku.Focus()
                    End If
                End If
            End If

            'Enterキー押下
            If e.KeyCode.Equals(Keys.Enter) Then
                'シフトキー押下以外の場合
                If e.Shift.Equals(False) Then

                    'ガイドの削除
                    Dim drFocused As System.Data.DataSet = Me.guiKamokuGuide.DeleteGuide()
                    ' DeleteGuide returns the guide's focused entry or Nothing. When there is an
                    ' entry, its Code column is written into the cell before moving, so Enter
                    ' accepts the highlighted candidate.
                    If drFocused Is Nothing = False Then
                        Me.dgdKanjoKamoku.ActiveCell.Text = zNRNS.NStr(drFocused.Tables(0).Rows(0)("Code"))
                    End If

                    'カレント位置が最下行の場合
                    If mrow.Equals(Me.dgdKanjoKamoku.MaxMRows - 1) Then
                        'フォーカスを補助科目シートの最上段の選択モードに移動
                        Me.dgdHojoKamoku.ActivePosition = New MPosition(0, 0, 0)
                        ' The same wrap as the guide's OK path: from the last row to the top of
                        ' the sub-account sheet.
                        Me.dgdHojoKamoku.Focus()
                    Else
                        '次行へ移動
                        Me.dgdKanjoKamoku.KeyAction(MKeyAction.Down)
                    End If

                ElseIf e.Shift.Equals(True) Then  'シフトキー押下の場合
                    'カレント位置が最上行の場合
                    If mrow.Equals(0) Then
                        'フォーカスを補助科目シートの最下段に移動
                        Me.dgdHojoKamoku.ActivePosition = New MPosition(Me.dgdHojoKamoku.MaxMRows - 1, 0, 0)
                        ' Shift+Enter on the first row wraps to the last sub-account row.
                        ' Otherwise it moves up one row.
                        Me.dgdHojoKamoku.Focus()
                    Else
                        '前行へ移動
                        Me.dgdKanjoKamoku.KeyAction(MKeyAction.Up)
                    End If
                End If

            End If

            'IME入力中のキー
            If e.KeyCode.Equals(Keys.ProcessKey) Then
                ' ProcessKey arrives while the IME is composing.
                With Me.dgdKanjoKamoku
                    'ImeModeを「半角ｶﾅ」に設定する
                    If .ActiveCell.ImeMode <> ImeMode.KatakanaHalf _
                        AndAlso .ActiveCell.ImeMode <> ImeMode.Off Then
                        ' Any IME mode other than half-width katakana or Off is forced to
                        ' half-width katakana, and the key is consumed.
                        .ActiveCell.ImeMode = ImeMode.KatakanaHalf
                        e.Handled = True
                    End If
                End With
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("使用勘定科目一覧シートでキーが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Fnクションキー制御"

    ''' <summary>
    ''' F8キーが押された場合の処理を行う
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        ' Deletes rows on whichever sheet has focus. The sub-account sheet supports multi-range
        ' selections, and the account sheet deletes only the active row.
        Try
            If dgdHojoKamoku.Focused.Equals(True) Then
                '行の削除を行う確認メッセージを表示する
                Dim ranges As MRange() = dgdHojoKamoku.GetSelectionRanges()
                Dim i As Integer
                Dim countDelRows As Integer
                Dim currentCount As Integer
                For i = 0 To ranges.Length - 1
                    ' A range's row count is inclusive. Example: a range covering rows 2 to 4
                    ' counts 3.
                    currentCount = ranges(i).BottomRightPosition.MRow - ranges(i).TopLeftPosition.MRow + 1
                    countDelRows = countDelRows + currentCount
                Next
                Dim ret As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "")
                If ret.Equals(DialogResult.Yes) Then
                    ' Sized to the total counted above. Example: ranges 2-3 and 5 give
                    ' countDelRows 3 and delLines {2, 3, 5}.
                    Dim delLines(0 To countDelRows - 1) As Integer
                    Dim count As Integer = 0
                    Dim n As Integer
                    For i = 0 To ranges.Length - 1
                        For n = ranges(i).TopLeftPosition.MRow To ranges(i).BottomRightPosition.MRow
                            delLines(count) = n
                            count = count + 1
                        Next
                    Next

                    ' Sorts the row numbers in descending order. Example: {2, 3, 5} becomes {5, 3,
                    ' 2}. Deleting from the bottom up keeps each remaining index pointing at the
                    ' row it referred to.
                    For i = 0 To countDelRows - 2
                        For j As Integer = i + 1 To countDelRows - 1
                            If delLines(i) < delLines(j) Then
                                Dim val As Integer = delLines(i)
                                delLines(i) = delLines(j)
                                delLines(j) = val
                            End If
                        Next
                    Next
                    For i = 0 To delLines.Length - 1
                        ' Removed rows also drop out of F10's copy, because F10 matches selected
                        ' items against the codes still shown.
                        dgdHojoKamoku.Controller.DeleteLine(delLines(i))
                    Next
                End If



            End If
            If dgdKanjoKamoku.Focused.Equals(True) Then
                Dim row As Integer = Me.dgdKanjoKamoku.ActivePosition.MRow
                Dim ret As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "")
                If ret.Equals(DialogResult.Yes) Then
                    ' After deleting, the sheet is reinitialised and its movement options are set
                    ' again before one line is appended. This keeps the sheet's row count
                    ' constant.
                    Me.dgdKanjoKamoku.Controller.DeleteLine(row)
                    dgdKanjoKamoku.Controller.InitSheet()
                    dgdKanjoKamoku.Controller.IsCellMoveOnTab = False
                    dgdKanjoKamoku.Controller.IsFocusMoveOnEnter = False
                    dgdKanjoKamoku.Controller.IsMoveOnTab = False

                    dgdKanjoKamoku.Controller.AddLine()
                End If
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("F8キー(行削除)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10キーが押された場合の処理を行う
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Escape ends any cell edit so that the checks below see the committed text.
            Me.dgdKanjoKamoku.KeyAction(MKeyAction.Escape)
            ' The same existence check as LeaveCell. isError is raised around the focus jump so
            ' that the Validating fired by it stays silent.
            If Me.IsKamokuErr() = True Then
                Me.isError = True
                dgdHojoKamoku.Focus()
                Me.isError = False
                Me.dgdKanjoKamoku.Controller.SetCellError(Me.dgdKanjoKamoku.ActivePosition)
                Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                Me.dgdKanjoKamoku.Focus()
                Return
            End If


            ' Thirty slots, matching the account sheet's MaxMRows of 30 set in the designer;
            ' cntKanjoKamoku counts how many are filled.
            Dim arrKanjoKamoku(29) As Integer '勘定科目コードを格納するための配列
            Dim cntHojoKamoku As Integer        '補助科目シートの補助科目数
            ' The current row count, which shrinks when F8 deletes sub-account rows.
            cntHojoKamoku = Me.dgdHojoKamoku.MaxMRows()

            Dim cntKanjoKamoku As Integer = 0
            Dim i As Integer
            '勘定科目コードを取得
            For i = 0 To Me.dgdKanjoKamoku.MaxMRows - 1
                ' Blank rows are skipped, so the codes are packed to the front of the array in
                ' sheet order.
                If (Not Me.dgdKanjoKamoku.Item(i, 0, 0).Text.Trim().Equals("")) Then
                    arrKanjoKamoku(cntKanjoKamoku) = zNRNS.NInt(Me.dgdKanjoKamoku.Item(i, 0, 0).Text)
                    cntKanjoKamoku = cntKanjoKamoku + 1
                End If
            Next
            '補助科目がない場合
            If cntHojoKamoku.Equals(0) OrElse cntKanjoKamoku.Equals(0) Then
                '補助科目が存在しないエラーメッセージ表示
                Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TargetNoData", "", "", "", "", "", "")
                dgdHojoKamoku.Focus()
                Return
            End If

            ' Also normalises the active cell's code text. The copy is abandoned when any two rows
            ' repeat a code.
            If IsDuplicationKamokuCode() Then
                Return
            End If

            Dim hojoCount As Integer
            Dim j As Integer
            Dim dt As Data.ZaiMsCopyHojoInfoData = New Data.ZaiMsCopyHojoInfoData()
            ' Only selected items whose code still appears in column 0 of the sheet are copied. An
            ' item whose row was deleted with F8 is left out.
            For hojoCount = 0 To Me.SelectedHojoInfo.Length - 1
                For j = 0 To Me.dgdHojoKamoku.MaxMRows - 1
                    If Me.SelectedHojoInfo(hojoCount).HojoCode().Equals(Me.dgdHojoKamoku.Item(j, 0, 0).Text) Then
                        ' Looks up the master row by office ID, client internal ID, account
                        ' internal ID and sub-account internal ID.
                        Dim dr As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow = _
                         Me.dsHojoKamoku.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(Me.UserContext.JimushoID(), _
                                                                                                                           Me.UserContext.Komonsaki.NaibuID, _
                                                                                                                           Me.SelectedHojoInfo(hojoCount).KamokuNaibuID(), _
                                                                                                                           Me.SelectedHojoInfo(hojoCount).HojoNaibuID())
                        Dim newDr As DataRow = dt.HojoKamokuDs.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
                        ' Copies all column values into a new row of the outgoing data set,
                        ' leaving the loaded master data unchanged.
                        newDr.ItemArray = dr.ItemArray()
                        dt.HojoKamokuDs.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(newDr)
                    End If
                Next
            Next
            'コピー先の科目設定
            Dim arrKamoku(cntKanjoKamoku - 1) As Integer
            ' arrKamoku was sized from the count of non-empty rows, e.g. codes in rows 0, 3
            ' and 7 give cntKanjoKamoku = 3. cntKanjoKamoku is reset here to serve as its write index.
            cntKanjoKamoku = 0
            For i = 0 To arrKanjoKamoku.Length - 1
                ' Slots from cntKanjoKamoku onward in arrKanjoKamoku were never filled and stay 0, so a
                ' zero entry marks the unused tail; each code kept is converted to its
                ' internal ID.
                If Not (arrKanjoKamoku(i) = 0) Then
                    ' The service receives internal IDs rather than the codes shown on the sheet.
                    ' They are converted through the guide in the same order as the sheet.
                    arrKamoku(cntKanjoKamoku) = Me.guiKamokuGuide.GetKamokuNaibuID(arrKanjoKamoku(i))
                    cntKanjoKamoku = cntKanjoKamoku + 1
                End If
            Next

            Dim logicGW As New ServiceGateway.ZaiMsHojoKamokuCopyLogicGW
            ' Sends the copied sub-account rows and the target internal IDs to the copy service in
            ' one call.
            logicGW.HojoCopyToOtherKamoku(Me.UserContext, dt, arrKamoku)

            ' Setting OK closes the modal dialog and tells the caller the copy ran. An exception
            ' skips this line, so the dialog stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("F10キー(開始)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDown：閉じる
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' The dialog result is set to Cancel after CloseMe, so the caller sees Cancel.
        Try
            'Formを閉じる
            Me.CloseMe()
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("F12KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2KeyDown：案内前進
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' These guide-page keys are enabled only while the guide is open, as set in OpenGuide and
        ' cleared on leave.
        Try
            'カレントの案内一覧シートの次ページに移動する
            Me.guiKamokuGuide.PageScroll(True)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF2KeyDown時(案内前進)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3KeyDown：案内後退
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            'カレントの案内一覧シートの前ページに移動する
            Me.guiKamokuGuide.PageScroll(False)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF3KeyDown時(案内後退)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6KeyDown：補助科目一括登録シートの次ページへの移動
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' Pages only the sheet that has focus. Exit Try stops after the first match, and nothing
        ' happens when neither sheet is focused.
        Try
            '補助科目シートの場合
            If Me.dgdHojoKamoku.Focused.Equals(True) Then
                'カレントの補助科目シートの次ページに移動する
                Me.dgdHojoKamoku.Controller.PageScroll(True)
                Exit Try
            End If

            '使用勘定科目一覧シートの場合
            If Me.dgdKanjoKamoku.Focused.Equals(True) Then
                'カレントの使用勘定科目一覧シートの次ページに移動する
                Me.dgdKanjoKamoku.Controller.PageScroll(True)
                Exit Try
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF6KeyDown時(明細前進)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7KeyDown：補助科目一括登録シートの前ページへの移動
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' The backward counterpart of SF6, with the same focus rule.
        Try
            '補助科目シートの場合
            If Me.dgdHojoKamoku.Focused.Equals(True) Then
                'カレントの補助科目シートの前ページに移動する
                Me.dgdHojoKamoku.Controller.PageScroll(False)
                Exit Try
            End If

            '使用勘定科目一覧シートの場合
            If Me.dgdKanjoKamoku.Focused.Equals(True) Then
                'カレントの使用勘定科目一覧シートの前ページに移動する
                Me.dgdKanjoKamoku.Controller.PageScroll(False)
                Exit Try
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("SF7KeyDown時(明細後退の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "prvate補助関数"
    ''' <summary>
    ''' 	Me.OpenGuide()
    ''' </summary>
    ''' <remarks>勘定科目案内を開く</remarks>
    Private Sub OpenGuide()
        '勘定科目案内の初期ImeModeの設定に従ってImeModeを切り替える
        If FwkInputSetting.Instance.KamokuInitIMEMode Then
            ' The saved input setting decides whether the guide starts in half-width katakana or
            ' with the IME off.
            Me.dgdKanjoKamoku.ActiveCell.ImeMode = ImeMode.KatakanaHalf
        Else
            Me.dgdKanjoKamoku.ActiveCell.ImeMode = ImeMode.Off
        End If
        'ガイドを開いているフラグをONにし、表示する
        Me.isGuideOpen = True
        ' The flag is set before the guide is displayed, so IME results from now on are routed to
        ' the guide search.
        Me.guiKamokuGuide.DisplayGuide()

        '案内前進・案内後退ファンクションボタンの使用を可とする
        uclBaseFunction.SF2KeyText = "案内前進"
        ' These labels and enabled states are undone by the Leave and LeaveCell handlers.
        uclBaseFunction.SF2Enabled = True
        uclBaseFunction.SF3KeyText = "案内後退"
        uclBaseFunction.SF3Enabled = True
    End Sub
    ''' <summary>
    ''' Exchange sort in ascending HojoCode order. Each later element is compared against position i
    ''' and swapped when smaller. Example: 30, 10, 20 becomes 10, 30, 20 and then 10, 20, 30.
    ''' </summary>
    Private Sub SortSelectedHojoInfo()
        ' A single scratch object is reused as the holder for every swap.
        Dim AItem As New Data.ZaiMsSelectedHojoInfoData()
        For i As Integer = 0 To SelectedHojoInfo.Length() - 2
            For n As Integer = i + 1 To SelectedHojoInfo.Length() - 1
                If SelectedHojoInfo(n).HojoCode() < SelectedHojoInfo(i).HojoCode() Then
                    ' Swaps the four field values instead of the array slots, so the element
                    ' objects keep their positions and only their contents move.
                    AItem.KamokuNaibuID = SelectedHojoInfo(n).KamokuNaibuID()
                    AItem.HojoNaibuID = SelectedHojoInfo(n).HojoNaibuID()
                    AItem.HojoCode = SelectedHojoInfo(n).HojoCode()
                    AItem.HojoName = SelectedHojoInfo(n).HojoName()
                    SelectedHojoInfo(n).KamokuNaibuID = SelectedHojoInfo(i).KamokuNaibuID()
                    SelectedHojoInfo(n).HojoNaibuID = SelectedHojoInfo(i).HojoNaibuID()
                    SelectedHojoInfo(n).HojoCode = SelectedHojoInfo(i).HojoCode()
                    SelectedHojoInfo(n).HojoName = SelectedHojoInfo(i).HojoName()
                    SelectedHojoInfo(i).KamokuNaibuID = AItem.KamokuNaibuID()
                    SelectedHojoInfo(i).HojoNaibuID = AItem.HojoNaibuID()
                    SelectedHojoInfo(i).HojoCode = AItem.HojoCode()
                    SelectedHojoInfo(i).HojoName = AItem.HojoName()
                End If
            Next
        Next
    End Sub
#End Region

End Class
