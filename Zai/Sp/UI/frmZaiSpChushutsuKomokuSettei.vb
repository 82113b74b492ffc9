' Lets the user build an ordered list of journal export items and save it as a named pattern in
' the datasets handed over by the calling screen. On load, the holder's item master, pattern table
' and pattern detail table are taken into KomokuSetteiData. The chosen-item sheet shtExportKomoku
' is then filled from the details of SelectPatternID and padded with blank rows, and
' shtSelectKomoku lists every master item not already chosen. Add, delete, clear and the up/down
' buttons or F2/F3 move names between the two sheets or reorder them, and the row headers are
' renumbered after each change. Nothing is written to the tables until Closing, which validates,
' resolves a clash with an existing pattern name, rewrites that pattern's header and detail rows
' and sets the tables and EditPatternID on the holder.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 抽出項目設定フォームクラス
''' </summary>
''' <remarks>
''' 仕訳データエクスポート画面上に表示する項目と表示順を設定し,パターンとして登録する
''' </remarks>
''' <history>
''' 2015.03.20 Create
''' </history>
Partial Public Class frmZaiSpChushutsuKomokuSettei
    Inherits frmZaiFwFormBase

    '上下移動用定数
    Private Const Plus As Integer = 1
    ''' <summary>
    ''' MoveMRow tests its argument against the literal 1, so Plus moves the active row up and
    ''' Minus, or any other value, moves it down.
    ''' </summary>
    Private Const Minus As Integer = -1

    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage: the first when closing with a blank pattern name,
    ''' the second when the name matches an existing pattern, the third when no export item has been
    ''' chosen.
    ''' </summary>
    Private Const ZaiConShiwakeChushutsuPatternName As String = "Zai_Con_ShiwakeChushutsuPatternName"
    Private Const ZaiConTorokuZumiChushutsuPattern As String = "Zai_Con_TorokuZumiChushutsuPattern"
    Private Const ZaiErrKaikeiDataChushutsuSelectData As String = "Zai_Err_KaikeiDataChushutsuSelectData"

    '四税抽出項目設定用データ
    Private KomokuSetteiData As ZaiSpChushutsuKomokuSetteiResultData

    '上位画面との受け渡しデータ
    Private m_KomokuSetteiHolder As ZaiSpChushutsuKomokuSetteiHolder

    'FORMの初期処理中である為の処理制御
    Private isChanged As Boolean

    'Rows[i].Height
    Private rowHeight As Integer

    '初期データ数（最小行数）
    Private defaultMinRow As Integer

    ''' <summary>
    ''' スプレッドカラム列挙型
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    Private Enum ExportColumn
        ''' <summary>
        ''' Index of the single item-name column; several methods use the literal column 0 for the
        ''' same cell.
        ''' </summary>
        KomokuName = 0  '抽出仕訳データ項目
    End Enum

    ''' <summary>
    ''' Only builds the controls; the holder and the sheet contents are read in the Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "フォームイベント"

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub frmZaiSpChushutsuKomokuSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' isChanged is cleared first and set to True only as the last step, so any exception below
        ' leaves it False and Closing then lets the form close with no validation and nothing
        ' saved.
        Try
            'FORMの初期処理中である為の処理制御
            isChanged = False

            ' DirectCast throws when DataHolder is of another type, and that error lands in the
            ' Catch below.
            MyDataHolder = DirectCast(Me.DataHolder, ZaiSpChushutsuKomokuSetteiHolder)

            '四税抽出項目設定マスタ
            KomokuSetteiData = New ZaiSpChushutsuKomokuSetteiResultData()

            '上位画面から受け取る情報をコピー
            KomokuSetteiData.ExportKomoku = MyDataHolder.ShiwakeDataExportKoumoku
            ' Closing later edits ExportPattern and PatternMeisai through KomokuSetteiData and
            ' assigns them back to the holder.
            KomokuSetteiData.ExportPattern = MyDataHolder.ShiwakeDataExportPattern
            KomokuSetteiData.PatternMeisai = MyDataHolder.ShiwakeDataExportPatternMeisai

            'シート初期化
            Me.shtExportKomoku.Controller.InitCell()
            Me.shtSelectKomoku.Controller.InitCell()
            ' rowHeight is captured after InitCell and reused by InitSheetRowData for every row
            ' added to either sheet, so it has to be read before SetDataToForm runs.
            Me.rowHeight = Me.shtSelectKomoku.Rows(0).Height

            'フォームにデータ設定
            SetDataToForm()

            'FORMの初期処理中である為の処理制御
            isChanged = True
        Catch ex As Exception
            ' A loading error is shown, but the form stays open with isChanged still False.
            Call UIUtil.ShowErrorMessage("抽出項目設定画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム終了処理
    ''' </summary>
    ''' <remarks>
    ''' 各種チェック
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub frmZaiSpChushutsuKomokuSettei_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' False only when Load did not finish; the form then closes with no checks and nothing
            ' saved.
            If Not Me.isChanged Then
                Return
            End If

            ' Trailing blanks are stripped before the emptiness test and before the name is
            ' stored, so a name typed with trailing spaces matches the same name without them.
            Me.txtExportPatternName.Text = RTrim(Me.txtExportPatternName.Text)
            ' A non-empty name means save: check that items are chosen, resolve a name clash, then
            ' write the pattern and its details and hand them back.
            If Not Me.txtExportPatternName.Text.Equals(String.Empty) Then
                'データ入力チェック
                If Not IsInputDataCheck() Then
                    ' Cancelling keeps the form open; IsInputDataCheck has already shown the
                    ' message and moved focus to the sheet.
                    e.Cancel = True
                    Return
                End If

                '登録済名称チェック
                Dim patternId As Integer = GetSameNamePatternId()
                ' A non-zero ID means a pattern with this name already exists, and the prompt
                ' decides whether it is overwritten.
                If patternId <> 0 Then
                    Dim rtmsg As DialogResult = UIUtil.ShowMessage(Me.UserContext, ZaiConTorokuZumiChushutsuPattern, "", "", "", "", "", "")
                    ' No keeps the form open with focus on the name so it can be changed; any
                    ' other answer falls through and the existing pattern is overwritten with the
                    ' current sheet.
                    If rtmsg = DialogResult.No Then
                        e.Cancel = True
                        Me.txtExportPatternName.Focus()
                        Return
                    End If
                End If

                'M_ZaiShiwakeDataExportPattern,C_ZaiShiwakeDataExportPatternMeisaiテーブルに更新
                UpdatePatternData(patternId)

                ' The edited tables go back to the holder together with the edit flag;
                ' EditPatternID was already set inside UpdatePatternData.
                MyDataHolder.ShiwakeDataExportPattern = KomokuSetteiData.ExportPattern
                MyDataHolder.ShiwakeDataExportPatternMeisai = KomokuSetteiData.PatternMeisai
                MyDataHolder.IsExportPatternEdit = True
            Else
                ' With a blank name nothing is saved; Yes keeps the form open so a name can be
                ' entered, and any other answer lets it close without saving.
                Dim rtmsg As DialogResult = UIUtil.ShowMessage(Me.UserContext, ZaiConShiwakeChushutsuPatternName, "", "", "", "", "", "")
                If rtmsg = DialogResult.Yes Then
                    e.Cancel = True
                    Me.txtExportPatternName.Focus()
                    Return
                End If


            End If

        Catch ex As Exception
            ' An error here is shown, and the close goes ahead unless e.Cancel was set before the
            ' error.
            Call UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フォームコントロールイベント"

    ''' <summary>
    ''' 抽出パターン名称コントロール確定処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.24 Create
    ''' </history>
    Private Sub txtExportPatternName_Validated(sender As Object, e As System.EventArgs) Handles txtExportPatternName.Validated
        ' Trims trailing blanks as soon as the field is left, the same trim Closing applies before
        ' it saves.
        Try
            '価の後の方に空白がある場合に削除する
            Me.txtExportPatternName.Text = RTrim(Me.txtExportPatternName.Text)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("抽出パターン名称が確定した時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 「追加」ボタン押下時処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub btnTsuika_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTsuika.Click
        Try
            ' An empty selection sheet means every master item is already chosen.
            If Me.shtSelectKomoku.MaxRows = 0 Then
                Return
            End If
            ' Redraw is turned off on both sheets during the change and turned back on in Finally,
            ' which also covers the early returns.
            Me.shtExportKomoku.Redraw = False
            Me.shtSelectKomoku.Redraw = False

            'キャレットがある行番号を取得する
            Dim sentakuRow As Integer = Me.shtSelectKomoku.ActivePosition.Row

            '選択した列を抽出項目シートに追加
            Dim selectItem As String
            ' The active row of the selection sheet is the item to move, and column 0 holds its
            ' name.
            selectItem = Me.shtSelectKomoku.Item(0, sentakuRow).Text
            Dim iRow As Integer
            For iRow = 0 To Me.shtExportKomoku.MaxRows - 1
                ' A row whose trimmed text is empty counts as free, and the first one from the top
                ' receives the item, so chosen items fill the sheet from row 0 downward.
                If String.Empty.Equals(Trim(Me.shtExportKomoku.Item(0, iRow).Text)) Then
                    '空き行を探して、選択した列名称をセットする
                    Me.shtExportKomoku.Item(0, iRow).Text = selectItem

                    '選択した列行を削除する
                    Me.shtSelectKomoku.Controller.DeleteLine(sentakuRow)

                    '行ヘッダに行番号を再採番する
                    ReNumberRowHeaderNo(sentakuRow, Me.shtSelectKomoku)

                    ' After DeleteLine the rows below sentakuRow shift up one, which is why the
                    ' headers are renumbered from that row; the newly filled export cell then
                    ' becomes active.
                    Me.shtExportKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iRow)
                    ' Only one item moves per click, so the loop ends here.
                    Return
                End If
            Next iRow

            ' Reached when the export sheet has no blank row, in which case the item stays in the
            ' selection sheet.
            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("追加ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
            Me.shtSelectKomoku.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 「削除」ボタン押下時処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Me.shtExportKomoku.MaxRows = 0 Then
                Return
            End If

            ' There is nothing to delete when every export row is blank.
            If Not IsItemExists() Then
                Return
            End If

            Me.shtExportKomoku.Redraw = False
            Me.shtSelectKomoku.Redraw = False
            Dim selectRow As Integer
            Dim selectItem As String
            Dim sentakuNameNo As Integer
            selectRow = Me.shtExportKomoku.ActivePosition.Row
            selectItem = Me.shtExportKomoku.Item(0, selectRow).Text
            ' A blank active row is ignored, so Delete on a padding row does nothing.
            If String.Empty.Equals(Trim(selectItem)) Then
                Return
            End If

            '削除
            Me.shtExportKomoku.Controller.DeleteLine(selectRow)

            '行ヘッダに行番号を再採番する
            ReNumberRowHeaderNo(selectRow, Me.shtExportKomoku)

            '必要最小行(defaultMinRow)まで空行を追加
            If Me.shtExportKomoku.MaxRows < Me.defaultMinRow Then
                Dim iRow As Integer
                ' The sheet is topped back up to defaultMinRow, the number of master items, so a
                ' blank row stays free for Add. For example, with 10 master items and 10 rows,
                ' deleting one leaves 9 rows and one blank row is appended as row 9.
                For iRow = Me.shtExportKomoku.MaxRows To Me.defaultMinRow - 1
                    Me.shtExportKomoku.Controller.AddLine()
                    ' InitSheetRowData styles row iRow, the row just appended, and gives it header
                    ' number iRow + 1.
                    InitSheetRowData(iRow, Me.shtExportKomoku)
                Next iRow
            End If

            '選択項目シートを再構築する
            SetSelectKomokuSheet()

            '選択項目シートの同じ名前の列を検索する
            sentakuNameNo = GetSerachKomokuName(selectItem, Me.shtSelectKomoku)
            ' The selection sheet is rebuilt in master order, so the removed item returns at its
            ' ExportKomokuID position and the cursor is put on it; GetSerachKomokuName gives 0 if
            ' the item is not found.
            Me.shtSelectKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, sentakuNameNo)

            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("削除ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
            Me.shtSelectKomoku.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' 「全クリア」ボタン押下時処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub btnAllClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllClear.Click
        Try

            If Me.shtExportKomoku.MaxRows = 0 Then
                Return
            End If

            If Not IsItemExists() Then
                Return
            End If

            Me.shtExportKomoku.Redraw = False
            Me.shtSelectKomoku.Redraw = False

            Dim iRow As Integer
            '抽出項目シートの設定値を全クリアする
            For iRow = 0 To Me.shtExportKomoku.MaxRows - 1
                ' Only the text is cleared; the rows, their styling and the row count stay, so the
                ' sheet keeps defaultMinRow blank rows.
                Me.shtExportKomoku.Item(0, iRow).Text = String.Empty
            Next iRow

            ' After the clear no name is selected any more, so the rebuild lists every master item
            ' again.
            SetSelectKomokuSheet()

            Me.shtExportKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            Me.shtSelectKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("全削除ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
            Me.shtSelectKomoku.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 「↑」ボタン押下時処理
    ''' 「↓」ボタン押下時処理
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub btnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTop.Click
        Try
            ' MoveMRow turns Redraw off itself and can return before turning it back on, so this
            ' Finally restores it.
            MoveMRow(Plus)
            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("「↑」ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
        End Try
    End Sub

    Private Sub btnBottom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBottom.Click
        Try
            ' Same as the up button: the Finally restores Redraw whatever MoveMRow returned
            ' through.
            MoveMRow(Minus)
            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("「↓」ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
        End Try
    End Sub


    ''' <summary>
    ''' 共通コントロールイベント【F2キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            ' F2 does the same as the up button, with the same Redraw restore in Finally.
            MoveMRow(Plus)
            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F2キー(上移動)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
        End Try
    End Sub


    ''' <summary>
    ''' 共通コントロールイベント【F3キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            ' F3 does the same as the down button, with the same Redraw restore in Finally.
            MoveMRow(Minus)
            Return
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F3キー(下移動)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtExportKomoku.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 共通コントロールイベント【F10キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; closing waits for that button to be
            ' pressed.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F10キー(確認へ)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 共通コントロールイベント【F12キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' F12 and the confirm button both call CloseMe, so there is no separate path here that
            ' discards edits.
            Me.CloseMe()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F12キー(終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 共通コントロールイベント【SF6キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2021.12.24 Create
    ''' </history>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' The export sheet scrolls only when it has focus; in every other case, including focus on
        ' a button or the name field, the selection sheet scrolls.
        Try
            'フォーカスのある側への明細前進
            If Me.shtExportKomoku.Focused Then
                '抽出項目設定への明細前進
                Me.shtExportKomoku.Controller.PageScroll(True)
            Else
                'シート項目設定への明細前進
                Me.shtSelectKomoku.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("SF6キー(明細前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 共通コントロールイベント【SF7キー】押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2021.12.24 Create
    ''' </history>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' Same focus rule as SF6, scrolling backward.
        Try
            'フォーカスのある側への明細後退
            If Me.shtExportKomoku.Focused Then
                '抽出項目設定への明細後退
                Me.shtExportKomoku.Controller.PageScroll(False)
            Else
                'シート項目設定への明細後退
                Me.shtSelectKomoku.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("SF7キー(明細後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' イベントハンドラー【確認】ボタン押下
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Me.CloseMe()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "privateプロジェクト"

    ''' <summary>
    ''' Typed view of the holder taken from DataHolder in Load; every read of the holder and every
    ''' write-back goes through it.
    ''' </summary>
    Private Property MyDataHolder As ZaiSpChushutsuKomokuSetteiHolder
        Get
            Return m_KomokuSetteiHolder
        End Get
        Set(value As ZaiSpChushutsuKomokuSetteiHolder)
            m_KomokuSetteiHolder = value
        End Set
    End Property

    ''' <summary>
    ''' キー対応処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Only the two move buttons get special TAB handling: TAB from the up button goes to
            ' the down button, and SHIFT+TAB or SHIFT+ENTER from the down button goes back to the
            ' up button.
            If Me.ActiveControl.Name.Equals(Me.btnTop.Name) Then
                'btnTopからbtnBottomによるTABキー押下
                Select Case keyData
                    Case Keys.Tab
                        Me.btnBottom.Focus()
                        ' Returning True tells the base class the key was handled, so the normal
                        ' focus movement does not also run.
                        Return True
                    Case Else
                        Return MyBase.ProcessDialogKey(keyData)
                End Select
            ElseIf Me.ActiveControl.Name.Equals(Me.btnBottom.Name) Then
                'btnBottomからbtnTopへSHIFT+TAB・SHIFT+ENTERキー押下
                Select Case keyData
                    Case Keys.Tab Or Keys.Shift, Keys.Enter Or Keys.Shift
                        Me.btnTop.Focus()
                        Return True
                    Case Else
                        Return MyBase.ProcessDialogKey(keyData)
                End Select
            Else
                '終了
                Return MyBase.ProcessDialogKey(keyData)
            End If

        Catch ex As Exception
            ' After an error no Return statement runs, so the function yields its default value
            ' False.
            Call UIUtil.ShowErrorMessage("キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' メンバ変数の値をフォームに設定する。
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub SetDataToForm()
        Try
            '抽出パターン名称をセットする
            If MyDataHolder.SelectPatternID = 0 Then
                txtExportPatternName.Text = String.Empty
            Else
                txtExportPatternName.Text = GetPatternName(MyDataHolder.SelectPatternID)
            End If

            Me.shtExportKomoku.Redraw = False
            Me.shtSelectKomoku.Redraw = False

            '抽出項目シートを初期化
            Me.shtExportKomoku.MaxRows = 0
            ' defaultMinRow is the count of master items, enough rows for every item to be chosen.
            ' It is also the floor the sheet is padded back to after a delete and the row limit
            ' used when moving down.
            Me.defaultMinRow = KomokuSetteiData.ExportKomoku.M_ZaiShiwakeDataExportKomoku.Rows.Count
            '取得した抽出項目パターン明細データを抽出項目行へセットする
            Dim dv As Data.CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow()
            ' Select with a filter and a sort returns this pattern's detail rows ordered by
            ' DisplayOrder, and that is the order the rows take in the sheet.
            Dim sort As String = String.Format("PatternID = {0}", MyDataHolder.SelectPatternID)
            Dim strSort As String = "DisplayOrder"
            dv = KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select(sort, strSort)
            For iRow As Integer = 0 To dv.Length - 1
                Me.shtExportKomoku.Controller.AddLine()
                InitSheetRowData(iRow, Me.shtExportKomoku)
                ' Rows are filled in the order returned, starting at row 0 with no gaps.
                Me.shtExportKomoku.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, iRow), dv(iRow).ExportKomokuName, False, False, "オーバーフローが発生しました。")
            Next iRow
            '必要最小行(defaultMinRow)まで空行を追加
            If Me.shtExportKomoku.MaxRows < defaultMinRow Then
                Dim iRow As Integer
                ' Blank rows follow until the sheet has defaultMinRow rows; if the pattern already
                ' has that many details, none are added.
                For iRow = Me.shtExportKomoku.MaxRows To defaultMinRow - 1
                    Me.shtExportKomoku.Controller.AddLine()
                    InitSheetRowData(iRow, Me.shtExportKomoku)
                Next iRow
            End If

            '選択項目シートを設定
            SetSelectKomokuSheet()

            'Active coordinate Move First Row First Cell
            Me.shtExportKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, 0)
            ' The selection sheet is empty when the pattern already uses every master item, so its
            ' cursor is set only when it has rows.
            If Me.shtSelectKomoku.MaxRows > 0 Then
                Me.shtSelectKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, 0)
            End If
        Finally
            ' There is no Catch here, so an error reaches Load's handler after Redraw has been
            ' restored.
            Me.shtExportKomoku.Redraw = True
            Me.shtSelectKomoku.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 選択項目を設定する
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    Private Sub SetSelectKomokuSheet()
        'シート選択項目をクリアする
        Me.shtSelectKomoku.MaxRows = 0

        ' Has to run after the export sheet is filled, because IsItemSelected compares each master
        ' name with the export sheet's current text.
        Dim itemName As String
        '取得した四税抽出項目データを選択項目シートへセットする
        Dim selectKomoku As Fw.Data.ZaiShiwakeDataExportKomokuData.M_ZaiShiwakeDataExportKomokuRow()
        Dim strSort As String = "ExportKomokuID"
        ' An empty filter selects every master row, and sorting by ExportKomokuID gives the
        ' selection sheet a fixed order whatever items are chosen.
        selectKomoku = KomokuSetteiData.ExportKomoku.M_ZaiShiwakeDataExportKomoku.Select("", strSort)

        ' iRow counts only the rows added here, so the sheet has no gaps. With five master items
        ' of which the second and fourth are chosen, the first, third and fifth land in rows 0, 1
        ' and 2.
        Dim iRow As Integer = 0
        For Each shiwakeKomoku As Fw.Data.ZaiShiwakeDataExportKomokuData.M_ZaiShiwakeDataExportKomokuRow In selectKomoku
            '項目名称を取得
            itemName = shiwakeKomoku.ExportKomokuName

            '抽出項目シートに表示していない項目を選択項目シートに表示する
            If Not IsItemSelected(itemName) Then
                Me.shtSelectKomoku.Controller.AddLine()
                InitSheetRowData(iRow, Me.shtSelectKomoku)
                Me.shtSelectKomoku.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, iRow), shiwakeKomoku.ExportKomokuName, False, False, "オーバーフローが発生しました。")
                iRow += 1

            End If
        Next
    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    ''' <param name="rowNo">行番号</param>
    ''' <param name="targetSheet">シート</param>
    Private Sub InitSheetRowData(ByVal rowNo As Integer, ByVal targetSheet As JalnorexSheetEx)
        ' Runs on every row added to either sheet and on the blank rows MoveMRow inserts. The item
        ' column gets the background colour, a thin SteelBlue border on all sides and a fixed
        ' font.
        Dim borderLine As New GrapeCity.Win.ElTabelle.BorderLine
        Dim font As New Font("ＭＳ ゴシック", 11)
        Dim backColor As Color = Color.FromArgb(220, 210, 255)

        '罫線設定
        borderLine = New GrapeCity.Win.ElTabelle.BorderLine()
        borderLine.Color = Color.SteelBlue
        borderLine.LineStyle = GrapeCity.Win.ElTabelle.BorderLineStyle.Thin

        ' The cell value is cleared here, so callers must set the text after this call, as
        ' SetDataToForm and SetSelectKomokuSheet do.
        For iCol As Integer = 0 To targetSheet.MaxColumns - 1
            targetSheet.Item(iCol, rowNo).Value = ""

            Select Case iCol
                Case ExportColumn.KomokuName
                    targetSheet.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(iCol, rowNo), backColor)

                    'バラバラの罫線を統一する
                    targetSheet.Item(iCol, rowNo).SetBorder(borderLine, GrapeCity.Win.ElTabelle.Borders.All)
                    ' After the columns, the row height is set from rowHeight and the header
                    ' caption to rowNo + 1, so row 0 shows 1.
                    targetSheet.Item(iCol, rowNo).Font = font
            End Select
        Next

        '行の高さを設定する
        targetSheet.Rows(rowNo).Height = Me.rowHeight

        'コントロールフォントサイズを設定する
        targetSheet.RowHeaders.Font = New Font("MS UI Gothic", 11)

        '行ヘッダに行番号を表示する
        targetSheet.RowHeaders(0, rowNo).Caption = (rowNo + 1).ToString()

    End Sub


    ''' <summary>
    ''' 罫線を設定
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    ''' <param name="rowNo">行番号</param>
    ''' <param name="targetSheet">シート</param>
    Private Sub SetCellBorderLine(ByVal rowNo As Integer, ByVal targetSheet As JalnorexSheetEx)
        ' Reapplies the border from rowNo to the last row; MoveMRow calls it after its insert,
        ' copy and delete so the shifted rows keep the same border as the rest.
        Dim borderLine As New GrapeCity.Win.ElTabelle.BorderLine
        '罫線設定
        borderLine = New GrapeCity.Win.ElTabelle.BorderLine()
        borderLine.Color = Color.SteelBlue
        borderLine.LineStyle = GrapeCity.Win.ElTabelle.BorderLineStyle.Thin

        For iRow As Integer = rowNo To targetSheet.MaxRows - 1
            targetSheet.Item(ExportColumn.KomokuName, iRow).SetBorder(borderLine, GrapeCity.Win.ElTabelle.Borders.All)
        Next
    End Sub

    ''' <summary>
    ''' 行ヘッダの行番号を再採番する
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    ''' <param name="rowNo">行番号</param>
    ''' <param name="targetSheet">シート</param>
    Private Sub ReNumberRowHeaderNo(ByVal rowNo As Integer, ByVal targetSheet As JalnorexSheetEx)
        ' Captions are rewritten from rowNo downward only, because rows above an insert or delete
        ' keep their numbers. For example, after deleting row 2 of five, the rows now at 2 and 3
        ' get 3 and 4.
        For iRow As Integer = rowNo To targetSheet.MaxRows - 1
            targetSheet.RowHeaders(0, iRow).Caption = (iRow + 1).ToString()
        Next
    End Sub

    ''' <summary>
    ''' 行を上下に移動させる
    ''' </summary>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Create
    ''' </history>
    ''' <param name="shori">ボタンID{Plus:上ボタンTop,  Minus:下ボタンBottom}</param>
    Private Sub MoveMRow(ByVal shori As Integer)

        ' Moving is refused only when no export row holds an item; once one does, a blank active
        ' row can be moved too.
        If Not IsItemExists() Then
            Return
        End If

        Dim selectRow As Integer
        selectRow = Me.shtExportKomoku.ActivePosition.Row
        ' Moving up is done by insert, copy and delete. With selectRow 3, a blank row inserted at
        ' 2 pushes the old row 2 down to 3 and the selected row to 4. Row 4 is copied into row 2
        ' and then deleted, leaving the selected item at 2 and the old row 2 at 3.
        If shori = 1 Then
            ' Row 0 cannot move up; Redraw has not been touched yet at this point.
            If selectRow = 0 Then
                Return
            End If
            Me.shtExportKomoku.Redraw = False
            '上行に空行を挿入
            Me.shtExportKomoku.Controller.InsertLine(selectRow - 1)
            InitSheetRowData(selectRow - 1, Me.shtExportKomoku)

            '選択行データを上行にコピーする
            Me.shtExportKomoku.Controller.CopyLine(selectRow + 1, selectRow - 1)

            '選択行を削除
            Me.shtExportKomoku.Controller.DeleteLine(selectRow + 1)

            '行ヘッダの行番号を再採番する
            ReNumberRowHeaderNo(selectRow, Me.shtExportKomoku)

            '罫線設定
            SetCellBorderLine(selectRow, Me.shtExportKomoku)

            '指定セルをアクティブにする
            Me.shtExportKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, selectRow - 1)
        Else
            '最終行(defaultMinRow - 1)は下移動しない
            If selectRow = Me.defaultMinRow - 1 Then
                ' The stop is tied to defaultMinRow - 1, which is the last row while the sheet
                ' holds exactly defaultMinRow rows.
                Return
            End If

            ' Moving down mirrors moving up. With selectRow 3, a blank row inserted at 3 pushes
            ' the selected row to 4 and the next row to 5. Row 5 is copied into row 3 and deleted,
            ' leaving the next item at 3 and the selected item at 4, where the cursor is then
            ' placed.
            Me.shtExportKomoku.Redraw = False
            '下行に空行を挿入
            Me.shtExportKomoku.Controller.InsertLine(selectRow)
            InitSheetRowData(selectRow, Me.shtExportKomoku)

            '選択行データを下行にコピーする
            Me.shtExportKomoku.Controller.CopyLine(selectRow + 2, selectRow)

            '選択行を削除
            Me.shtExportKomoku.Controller.DeleteLine(selectRow + 2)

            '行ヘッダの行番号を再採番する
            ReNumberRowHeaderNo(selectRow, Me.shtExportKomoku)

            '罫線設定
            SetCellBorderLine(selectRow, Me.shtExportKomoku)

            '指定セルをアクティブにする
            Me.shtExportKomoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ExportColumn.KomokuName, selectRow + 1)

        End If

        ' Reached only after a move; the early returns leave Redraw to the caller's Finally.
        Me.shtExportKomoku.Redraw = True

    End Sub


    ''' <summary>
    ''' 項目検索
    ''' </summary>
    ''' <param name="komokuName">検索したい項目名称</param>
    ''' <param name="targetSheet">対象シート</param>
    ''' <remarks></remarks>
    Private Function GetSerachKomokuName(ByVal komokuName As String, ByVal targetSheet As JalnorexSheetEx) As Integer
        ' Returns the first row whose text equals komokuName exactly, or 0 when none does, so a
        ' miss puts the cursor on row 0.
        Dim returnRow As Integer = 0
        For iRow As Integer = 0 To targetSheet.MaxRows - 1
            If komokuName.Equals(targetSheet.Item(0, iRow).Text) Then
                returnRow = iRow
                Exit For
            End If
        Next
        Return returnRow
    End Function

    ''' <summary>
    ''' パターン名称の設定
    ''' </summary>
    ''' <param name="patternId">パターンID</param>
    ''' <returns>パターン名称</returns>
    ''' <remarks></remarks>
    Private Function GetPatternName(ByVal patternId As Integer) As String
        Dim sort As String = String.Format("PatternID = {0}", patternId)
        Dim targetData As Fw.Data.ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow()
        targetData = KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.Select(sort)
        ' The first row with this PatternID is used; with no matching row the indexing throws, and
        ' the error surfaces through Load's handler.
        Dim patternName As String = targetData(0).ExportPatternName
        Return patternName
    End Function


    ''' <summary>
    ''' 指定項目を抽出項目に選択されているかをチェックする
    ''' </summary>
    ''' <param name="itemName">項目名称</param>
    ''' <returns>チェック結果。選択されている場合：True、選択されていない場合：False</returns>
    ''' <remarks></remarks>
    Private Function IsItemSelected(ByVal itemName As String) As Boolean
        Dim iRow As Integer
        ' The comparison is exact and untrimmed, while IsItemExists trims, so an item is left out
        ' of the selection sheet only when an export cell matches its name character for
        ' character.
        IsItemSelected = False
        For iRow = 0 To Me.shtExportKomoku.MaxRows - 1
            If itemName = Me.shtExportKomoku.Item(0, iRow).Text Then
                IsItemSelected = True
                Exit For
            End If
        Next iRow
    End Function

    ''' <summary>
    ''' 項目が存在するかをチェックする
    ''' </summary>
    ''' <returns>チェック結果。存在する場合：True、存在しない場合：False</returns>
    ''' <remarks></remarks>
    Private Function IsItemExists() As Boolean
        Dim iRow As Integer
        IsItemExists = False
        For iRow = 0 To Me.shtExportKomoku.MaxRows - 1
            ' Becomes True as soon as one export cell holds more than blanks. Delete, clear, move
            ' and save all use this as their test for an empty selection.
            If Not String.Empty.Equals(Trim(Me.shtExportKomoku.Item(0, iRow).Text)) Then
                IsItemExists = True
                Exit For
            End If
        Next iRow
    End Function

    ''' <summary>
    ''' データチェック処理
    ''' </summary>
    ''' <remarks>
    ''' データ入力チェック
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 四税用として見直し
    ''' </history>
    Private Function IsInputDataCheck() As Boolean
        '仕訳データが未入力である
        If IsItemExists() Then
            IsInputDataCheck = True
        Else
            Dim activePos As New GrapeCity.Win.ElTabelle.Position(0, 0)
            ' The error mark on cell 0,0 stays only while the message box is open and is cleared
            ' right after; the cursor and focus then go to that cell.
            Me.shtExportKomoku.Controller.SetCellError(activePos)
            UIUtil.ShowMessage(Me.UserContext, ZaiErrKaikeiDataChushutsuSelectData, "", "", "", "", "", "")
            Me.shtExportKomoku.Controller.ClearCellError(activePos)
            Me.shtExportKomoku.ActivePosition = activePos
            Me.shtExportKomoku.Focus()
            IsInputDataCheck = False
        End If
    End Function

    ''' <summary>
    ''' 同一名称のパターンを検索する
    ''' </summary>
    ''' <returns>パターンID(0:未登録)</returns>
    ''' <remarks></remarks>
    Private Function GetSameNamePatternId() As Integer
        Dim patternName As String = Me.txtExportPatternName.Text
        ' Single quotes are doubled because the name sits inside a quoted DataTable filter
        ' literal, and a name containing a quote would otherwise break the expression.
        Dim sort As String = String.Format("ExportPatternName = '{0}'", patternName.Replace("'", "''"))
        Dim targetData As Fw.Data.ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow()
        targetData = KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.Select(sort.ToString())
        ' Only the first match is used, and Closing and UpdatePatternData read a result of 0 as
        ' meaning no existing pattern.
        If 0 < targetData.Length Then
            GetSameNamePatternId = NullReplace.NInt(targetData(0).PatternID)
        Else
            GetSameNamePatternId = 0
        End If
    End Function

    ''' <summary>
    ''' パターン明細データを作成する
    ''' </summary>
    ''' <param name="patternId">パターンID</param>
    ''' <remarks></remarks>
    Private Sub UpdatePatternData(ByVal patternId As Integer)
        ' A zero ID adds a new pattern row with the next free ID. Otherwise the existing row,
        ' found by JimushoID and pattern ID, is renamed and its details are replaced.
        If patternId = 0 Then
            'フォームコントロールからエンティティデータに移し込む
            Dim newPatternID As Integer = GetNewPatternId()
            Dim patternRowData As Fw.Data.ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow =
                    KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.NewM_ZaiShiwakeDataExportPatternRow
            patternRowData.JimushoID = Me.UserContext.JimushoID
            patternRowData.PatternID = newPatternID
            patternRowData.ExportPatternName = Me.txtExportPatternName.Text
            KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.AddM_ZaiShiwakeDataExportPatternRow(patternRowData)

            'パターン明細更新
            UpdatePatternMaisaiData(newPatternID)

            '編集後パターンID
            MyDataHolder.EditPatternID = newPatternID
        Else
            Dim editPattern As Fw.Data.ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow
            ' The lookup pairs the user's JimushoID with the ID that GetSameNamePatternId found by
            ' name.
            editPattern = KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.FindByJimushoIDPatternID(Me.UserContext.JimushoID, patternId)
            editPattern.ExportPatternName = Me.txtExportPatternName.Text
            ' The old details are deleted before the new ones are written, so the pattern ends up
            ' with exactly the rows now in the sheet.
            editPattern.EndEdit()

            'パターン明細削除
            DeletePatternMaisaiData(patternId)

            'パターン明細更新
            UpdatePatternMaisaiData(patternId)

            '編集後パターンID
            MyDataHolder.EditPatternID = patternId
        End If
        ' AcceptChanges commits the new or renamed row, leaving every pattern row in the Unchanged
        ' state before the tables go back to the holder.
        KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.AcceptChanges()
    End Sub

    ''' <summary>
    ''' パターン明細を削除する
    ''' </summary>
    ''' <param name="patternId">パターンID</param>
    ''' <remarks></remarks>
    Private Sub DeletePatternMaisaiData(ByVal patternId As Integer)
        Dim patternMeisai As Data.CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow
        Dim sort As String = String.Format("PatternID = {0}", patternId)
        Dim targetData As Data.CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow()
        ' Select returns an array, so deleting rows while looping over it does not disturb the
        ' loop.
        targetData = KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.Select(sort)

        For Each patternMeisai In targetData
            patternMeisai.Delete()
            ' Delete followed by AcceptChanges removes each detail row from the table at once
            ' instead of leaving it marked Deleted.
            KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' パターン明細を作成する
    ''' </summary>
    ''' <param name="patternId">パターンID</param>
    ''' <remarks>
    ''' 
    ''' </remarks>
    ''' <history>
    ''' 2015.03.20 Add
    ''' </history>
    Private Sub UpdatePatternMaisaiData(ByVal patternId As Integer)
        Dim sort As Integer = 0
        Dim exportKomokuName As String
        Dim exportKomokuID As Integer
        Dim EntityPatternMeisai As Data.CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow
        For iRow As Integer = 0 To Me.shtExportKomoku.MaxRows - 1
            ' Details are written in sheet order from row 0 down, and each one gets the master ID
            ' looked up by its name.
            exportKomokuName = Me.shtExportKomoku.Item(0, iRow).Text

            ' Blank rows are skipped and do not advance the order count.
            If exportKomokuName.Equals(String.Empty) Then
                Continue For
            End If

            '項目IDを取得
            exportKomokuID = GetExportKomokuId(exportKomokuName)

            sort += 1
            EntityPatternMeisai = Me.KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.NewC_ZaiShiwakeDataExportPatternMeisaiRow
            EntityPatternMeisai.JimushoID = Me.UserContext.JimushoID
            EntityPatternMeisai.PatternID = patternId
            EntityPatternMeisai.ExportKomokuID = exportKomokuID
            EntityPatternMeisai.ExportKomokuName = exportKomokuName
            ' DisplayOrder comes from a running count of non-empty rows. Items in
            ' rows 0 and 2 with a blank row 1 get DisplayOrder 1 and 2. On reload they are
            ' sorted by DisplayOrder and placed in consecutive rows.
            EntityPatternMeisai.DisplayOrder = sort
            Me.KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.AddC_ZaiShiwakeDataExportPatternMeisaiRow(EntityPatternMeisai)
            ' Each new detail is committed as soon as it is added, as each deleted detail is in
            ' DeletePatternMaisaiData.
            Me.KomokuSetteiData.PatternMeisai.C_ZaiShiwakeDataExportPatternMeisai.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Takes the largest PatternID in the pattern table and adds one, so with IDs 1, 2 and 7
    ''' present the new ID is 8. Compute returns DBNull on an empty table, and numbering then starts
    ''' at 1.
    ''' </summary>
    Private Function GetNewPatternId() As Integer
        Dim NewPatternId As Integer = 0
        Dim sPatternIdData As String = "MAX(PatternID)"
        Dim PatternIdData As Object = Me.KomokuSetteiData.ExportPattern.M_ZaiShiwakeDataExportPattern.Compute(sPatternIdData, Nothing)
        If IsNothing(PatternIdData) OrElse IsDBNull(PatternIdData) Then
            NewPatternId = 1
        Else
            NewPatternId = CInt(PatternIdData)
            NewPatternId += 1
        End If
        Return NewPatternId
    End Function


    ''' <summary>
    ''' Maps an item name back to its master ExportKomokuID, doubling quotes as the pattern name
    ''' search does; a name not in the master gives 0.
    ''' </summary>
    Private Function GetExportKomokuId(ByVal komokuName As String) As Integer
        Dim targetData As Fw.Data.ZaiShiwakeDataExportKomokuData.M_ZaiShiwakeDataExportKomokuRow()
        Dim sort As String = String.Format("ExportKomokuName = '{0}'", komokuName.Replace("'", "''"))
        targetData = KomokuSetteiData.ExportKomoku.M_ZaiShiwakeDataExportKomoku.Select(sort)
        Dim exportKomokuID As Integer
        If 0 < targetData.Length Then
            exportKomokuID = NullReplace.NInt(targetData(0).ExportKomokuID)
        Else
            exportKomokuID = 0
        End If
        Return exportKomokuID
    End Function

#End Region

End Class
