' Handles the detail grid of the accounting data export instruction input form, which shows the
' header codes and one detail row per grid line. SetDataToForm reads the selected serial number
' from MyDataHolder and fills the header labels and codeKubunSettei. It then rebuilds the grid
' from the detail table, padding it with blank rows. SetPopupGuideAll builds the guide lists from
' the KbnNameInfo master through GetGuideDs, and must run before DisplayGuideContorol, which picks
' a list by active column, codeKubunSettei.DataKbn and the row's column 2 value. The guide close
' handler writes the chosen code and name back into the grid and clears the SF2/SF3 keys that
' DisplayGuideContorol enabled.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data

Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits frmZaiFwFormBase

#Region " フォームローカル定数定義 "

#End Region

#Region " フォームローカル変数宣言 "

#End Region

#Region " 標準ガイドコントロール用メッソド "

#Region "前月区分用 標準ガイドコントロール用メッソド"

    ''' <summary>
    ''' ガイドを閉じるときの処理
    ''' </summary>
    ''' <param name="selectData">選択されたデータ</param>
    ''' <param name="isOKClose">OKボタンが押されたかどうか</param>
    ''' <remarks>
    ''' ガイドコントロールからのデータは行選択モードと列選択モードで異なるので注意すること。
    ''' </remarks>
    Private Sub guiZengetsuKbn_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiZengetsuKbn.GuideClose
        ' The SF2/SF3 keys are turned off whether the guide closed with OK or cancel, undoing what
        ' DisplayGuideContorol switched on when it opened the guide.
        Try
            '案内キーに用意されているキーに割り当てた機能をクリアする。
            uclBaseFunction.SF2KeyText = Me.SF2KeyText
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = Me.SF3KeyText
            uclBaseFunction.SF3Enabled = False

            'OKボタンが押されていたら取得したデータを画面にセットする。
            If isOKClose = True Then

                'OKが選択された場合、下記イベント処理を実施する
                Dim msrw As Integer = dgdKaikeiDataShosai.ActivePosition.MRow
                ' Only the first row of the result is used: its column 0 code goes into the active
                ' cell, which is column 8 when DisplayGuideContorol opens this guide, and its
                ' column 1 name goes into column 9 of the same row.
                dgdKaikeiDataShosai.ActiveCell.Value = selectData.Tables(0).Rows(0).Item(0)
                dgdKaikeiDataShosai.Item(msrw, 9).Value = selectData.Tables(0).Rows(0).Item(1)
                ' Moving one cell right takes focus off the cell that was just filled.
                dgdKaikeiDataShosai.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Right, 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前月区分ガイドのGuideClose処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#End Region

#Region " 画面の項目操作"

#Region "挙動制御のためのユーティリティ関数"

    ''' <summary>
    ''' 会計データ出力指示情報（ヘッダー部）の情報を選択した行(補助行=0)とその子データの集まり
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property MyDataHolder() As ZaiSpKaikeiDataShosaiInputHolder
        Get
            Return m_ShosaiInputHolder
        End Get
        Set(ByVal value As ZaiSpKaikeiDataShosaiInputHolder)
            m_ShosaiInputHolder = value
        End Set
    End Property


    ''' <summary>選択結果を画面にセット</summary>
    ''' <remarks></remarks>
    Private Sub SetDataToForm()

        Try
            ' The header number label is "No." followed by the selected sort number, for example
            ' "No.3".
            lblHyodaiNo.Text = "No." & Me.MyDataHolder.SelectSortNumber.ToString()

            ' SelectSerialNumber 0 is treated as a new record: labels and codeKubunSettei get
            ' fixed defaults and the detail filter below matches SerialNumber = 0.
            Dim resultRowCount As Integer
            Dim MRow As Integer
            Dim DispDetailRecordRowCount As Int32

            '選択されたヘッダー部データを画面にセットする
            If MyDataHolder.SelectSerialNumber = 0 Then
                '新規データの場合
                lblDataKbnName.Text = Me.GetKubunName(DisplayKubunId.DataKbn, "0")
                lblKessanShiwakeName.Text = Me.GetKubunName(DisplayKubunId.KessanShiwakeKbn, "1")
                lblMeisaiGokeiName.Text = Me.GetKubunName(DisplayKubunId.MeisaiGokeiKbn, "0")

                ' codeKubunSettei keeps the same codes the labels were built from;
                ' DisplayGuideContorol later parses DataKbn from it to choose guide lists, so
                ' DataKbn must stay a numeric string.
                Me.codeKubunSettei.DataKbn = "0"
                Me.codeKubunSettei.KessanShiwakeKbn = "1"
                Me.codeKubunSettei.MeisaiGokeiKbn = "0"
                Me.codeKubunSettei.KamokuCodeFrom = Nothing
                Me.codeKubunSettei.HojoCodeFrom = Nothing
                Me.codeKubunSettei.KamokuCodeTo = Nothing
                Me.codeKubunSettei.HojoCodeTo = Nothing

            Else
                'データ種類の場合未設定（新規登録時の初期値は未設定とする）
                '画面へセット
                Dim drShiji As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow = Me.GetExportShijiBySerialNumber(Me.MyDataHolder.SelectSerialNumber)
                ' GetExportShijiBySerialNumber indexes the first match, so a serial number with no
                ' header row raises an exception here, which leaves the Try without a Catch.
                txtHyodaiName.Text = drShiji.Hyodai
                lblDataKbnName.Text = Me.GetKubunName(DisplayKubunId.DataKbn, drShiji.DataKbn)
                ' KessanShiwakeKbn is converted to Int32 and back to text, so the label lookup and
                ' codeKubunSettei get the same form as the "1" default used for new records.
                lblKessanShiwakeName.Text = Me.GetKubunName(DisplayKubunId.KessanShiwakeKbn, Convert.ToInt32(drShiji.KessanShiwakeKbn).ToString())
                lblMeisaiGokeiName.Text = Me.GetKubunName(DisplayKubunId.MeisaiGokeiKbn, drShiji.MeisaiGokeiKbn)
                txtFileNameShitei.Text = drShiji.OutputFileName

                Me.codeKubunSettei.DataKbn = drShiji.DataKbn
                Me.codeKubunSettei.KessanShiwakeKbn = Convert.ToInt32(drShiji.KessanShiwakeKbn).ToString()
                Me.codeKubunSettei.MeisaiGokeiKbn = drShiji.MeisaiGokeiKbn

                '科目コードFromがNull
                If drShiji.IsKamokuCodeFromNull() Then
                    ' Each nullable range bound is checked with its Is...Null method first,
                    ' because reading a null typed column throws; null bounds become Nothing.
                    Me.codeKubunSettei.KamokuCodeFrom = Nothing
                Else
                    Me.codeKubunSettei.KamokuCodeFrom = drShiji.KamokuCodeFrom.ToString()
                End If
                '補助コードFromがNull
                If drShiji.IsHojoCodeFromNull() Then
                    Me.codeKubunSettei.HojoCodeFrom = Nothing
                Else
                    Me.codeKubunSettei.HojoCodeFrom = drShiji.HojoCodeFrom
                End If
                '科目コードToがNull
                If drShiji.IsKamokuCodeToNull() Then
                    Me.codeKubunSettei.KamokuCodeTo = Nothing
                Else
                    Me.codeKubunSettei.KamokuCodeTo = drShiji.KamokuCodeTo.ToString()
                End If
                '補助コードToがNull
                If drShiji.IsHojoCodeToNull() Then
                    Me.codeKubunSettei.HojoCodeTo = Nothing
                Else
                    Me.codeKubunSettei.HojoCodeTo = drShiji.HojoCodeTo
                End If
            End If

            ''グリッドの更新を停止
            dgdKaikeiDataShosai.Redraw = False

            ''行きの数
            dgdKaikeiDataShosai.MaxMRows = 0

            ' Detail rows are taken only for the selected serial number and ordered by SortNumber,
            ' so grid row order follows the stored sort order.
            Dim filter As String = String.Format("SerialNumber = {0}", Me.MyDataHolder.SelectSerialNumber)
            Dim resultRows() As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow = _
                Me.kaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.Select(filter, "SortNumber")
            ' Length - 1 is the last index; with no matching rows the loop runs from 0 to -1 and
            ' adds nothing.
            resultRowCount = resultRows.Length - 1
            For MRow = 0 To resultRowCount

                ''行を追加
                dgdKaikeiDataShosai.Controller.AddLine()

                ''行の中を初期化
                Me.InitMultiRowData(MRow)

                ' Columns 0, 1, 2, 4 and 6 get the item name, department code, data type, year
                ' division and month count; odd columns 3, 5, 7 and 9 are left as cleared by
                ' InitMultiRowData.
                dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 0), resultRows(MRow).KomokuName)
                dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 1), resultRows(MRow).BumonCode)
                dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 2), CInt(resultRows(MRow).DataType))
                dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 4), CInt(resultRows(MRow).NendoKbn))
                dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 6), CInt(resultRows(MRow).TsukisuKbn))
                If Not (resultRows(MRow).IsZengetsuKbnNull()) Then
                    ' A null ZengetsuKbn is skipped, so column 8 stays empty from the clear in
                    ' InitMultiRowData.
                    dgdKaikeiDataShosai.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(MRow, 8), CInt(resultRows(MRow).ZengetsuKbn))
                End If

            Next MRow

            ' Blank rows are added from the current count up to GridFixRowCount - 1; for example,
            ' after 3 loaded rows, the new rows start at index 3.
            DispDetailRecordRowCount = dgdKaikeiDataShosai.MaxMRows
            If DispDetailRecordRowCount < GridFixRowCount Then
                For MRow = DispDetailRecordRowCount To GridFixRowCount - 1

                    ''行を追加
                    dgdKaikeiDataShosai.Controller.AddLine()

                    ''行の中を初期化
                    Me.InitMultiRowData(MRow)
                Next MRow
            End If

            ' Focus is placed on the first cell so editing starts at row 0.
            dgdKaikeiDataShosai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0)

        Finally

            ' Redraw is restored in Finally so an exception while filling the grid does not leave
            ' it frozen.
            dgdKaikeiDataShosai.Redraw = True

        End Try

    End Sub

    ''' <summary> 
    ''' 行挿入時のセル項目の初期化
    ''' </summary>
    ''' <param name="rowIndex">初期化を行う行インデックス</param>
    ''' <remarks></remarks>
    Private Sub InitMultiRowData(ByVal rowIndex As Integer)

        '行内をクリア
        dgdKaikeiDataShosai.Clear(New GrapeCity.Win.ElTabelle.MRange(rowIndex, 0, 0, rowIndex, 9, 0))

        'データ種別ガイドのCanActiveをfalseとする
        dgdKaikeiDataShosai.Item(rowIndex, 3).CanActivate = False
        ' Columns 3, 5, 7 and 9 cannot take focus, so they are filled only by code such as the
        ' guide close handler; column 3 is set in the same block.
        dgdKaikeiDataShosai.Item(rowIndex, 5).CanActivate = False
        dgdKaikeiDataShosai.Item(rowIndex, 7).CanActivate = False
        dgdKaikeiDataShosai.Item(rowIndex, 9).CanActivate = False

        '項目の表示不能
        dgdKaikeiDataShosai.Item(rowIndex, 4).Enabled = False
        ' Columns 4, 6 and 8 start disabled and are enabled only by SetCellAttribute from the
        ' row's column 2 value.
        dgdKaikeiDataShosai.Item(rowIndex, 6).Enabled = False
        dgdKaikeiDataShosai.Item(rowIndex, 8).Enabled = False

        'マルチロー行のヘッダーにNoを入れる。
        dgdKaikeiDataShosai.RowHeaders(rowIndex).Caption = (rowIndex + 1).ToString()

    End Sub

    ''' <summary>
    ''' 部門データの有無によりセル項目の属性を変更する。
    ''' </summary>
    ''' <param name="rowIndex">更新を行う行インデックス</param>
    ''' <remarks></remarks>
    Private Sub SetCellAttribute(ByVal rowIndex As Integer)

        '部門コードのNullチェック
        Dim bumonDataType As Object = dgdKaikeiDataShosai.Item(rowIndex, 2).Value


        ' Column 2 must be non-empty and above 0 to unlock columns 4 and 6; column 8 then also
        ' needs column 6 to equal 1. For example, 2 and 1 enable all three, 2 and 3 leave 8
        ' disabled, and an empty column 2 disables all three.
        If Not (IsNothing(bumonDataType)) AndAlso
            (0 < CType(bumonDataType, Integer)) Then

            '部門コードがあれば経年区分・月数区分・前月区分・を入力可にする
            dgdKaikeiDataShosai.Item(rowIndex, 4).Enabled = True
            dgdKaikeiDataShosai.Item(rowIndex, 6).Enabled = True

            Dim oTsukisu As Object = dgdKaikeiDataShosai.Item(rowIndex, 6).Value

            ' CType of an empty cell value (Nothing) to Integer gives 0, so an empty column 6
            ' disables column 8.
            If CType(oTsukisu, Integer) = 1 Then

                '月数区分＝１ならば前月区分の入力は可能
                dgdKaikeiDataShosai.Item(rowIndex, 8).Enabled = True
            Else
                '月数区分＝１でないならば前月区分の入力は不可
                dgdKaikeiDataShosai.Item(rowIndex, 8).Enabled = False
            End If

        Else

            '部門コードが無ければ経年区分・月数区分・前月区分を入力不能にする
            dgdKaikeiDataShosai.Item(rowIndex, 4).Enabled = False
            dgdKaikeiDataShosai.Item(rowIndex, 6).Enabled = False
            dgdKaikeiDataShosai.Item(rowIndex, 8).Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' 行を上下に移動する
    ''' </summary>
    ''' <param name="shori">1:上に移動 2:下に移動</param>
    Private Sub MoveMRow(ByVal shori As Integer)
        ' Moves the active row by swapping it with its neighbour through insert, copy and delete
        ' on the grid controller, so the total row count stays the same.
        Dim ipos As GrapeCity.Win.ElTabelle.MPosition
        Dim activeRow As Integer

        Try
            ''上下に移動する前にイベントを発生させてバリデートチェックを行う
            If Not Me.Validate Then
                ' Validate runs the validation events first; if they fail, nothing moves.
                Return
            End If

            ' The position is read after validation because validation events can change the
            ' active cell.
            ipos = dgdKaikeiDataShosai.ActivePosition
            activeRow = ipos.MRow

            ' Up trace, active row 3 holding A and row 2 holding P: insert at 2 gives blank, P, A
            ' at 2 to 4; copy row 4 to 2 gives A, P, A; delete row 4 leaves A at 2 and P at 3, and
            ' focus follows A to row 2.
            If shori = 1 Then

                ''上に移動

                'カレントセルが一番上なら移動不可
                If activeRow = 0 Then
                    Return
                End If

                'ガイドコントロールを消去
                Me.DeleteGuideContorol(True)

                ''グリッドの更新を停止
                dgdKaikeiDataShosai.Redraw = False

                ''カーソル位置行へ行を挿入
                dgdKaikeiDataShosai.Controller.InsertLine(activeRow - 1)

                'セル項目の初期化
                Me.InitMultiRowData(activeRow - 1)

                '挿入した行の下の行を一行上へコピー
                dgdKaikeiDataShosai.Controller.CopyLine(activeRow + 1, activeRow - 1)

                ''後ろの行を削除
                dgdKaikeiDataShosai.Controller.DeleteLine(activeRow + 1)

                ''マルチロー行のヘッダーにNoを入れる。
                Me.ReNumberMRowHeaderNo(activeRow - 1)

                ''アクティブセルを移動
                dgdKaikeiDataShosai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow - 1, 0)

            Else
                ''下に移動

                'カレントセルが一番下なら移動不可
                If activeRow = 36 - 1 Then
                    ' Row index 35 (36 - 1) is the lowest row that is not moved down. Down trace
                    ' from row 3 with A and row 4 with B: insert at 3 gives blank, A, B; copy 5 to
                    ' 3 gives B, A, B; delete 5 leaves B at 3 and A at 4, and focus follows A to
                    ' row 4.
                    Return
                End If

                'ガイドコントロールを消去
                Me.DeleteGuideContorol(True)

                ''グリッドの更新を停止
                dgdKaikeiDataShosai.Redraw = False

                ''カーソル位置行へ行を挿入
                dgdKaikeiDataShosai.Controller.InsertLine(activeRow)

                'セル項目の初期化
                Me.InitMultiRowData(activeRow)

                '挿入した行の下の行をコピー
                dgdKaikeiDataShosai.Controller.CopyLine(activeRow + 2, activeRow)

                ''後ろの行を削除
                dgdKaikeiDataShosai.Controller.DeleteLine(activeRow + 2)

                ''マルチロー行のヘッダーにNoを入れる。
                Me.ReNumberMRowHeaderNo(activeRow)

                ''アクティブセルを移動
                dgdKaikeiDataShosai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(activeRow + 1, 0)

            End If
        Finally

            ' Finally also runs on the early returns, where Redraw was never turned off, so
            ' setting it back to True there has no visible effect.
            dgdKaikeiDataShosai.Redraw = True

        End Try

    End Sub

    ''' <summary>
    ''' シリアル番号を条件に会計データ出力指示情報を取得
    ''' </summary>
    ''' <param name="targetSerialNo">シリアル番号</param>
    ''' <remarks></remarks>
    Private Function GetExportShijiBySerialNumber(ByVal targetSerialNo As Integer) As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
        ' Returns the first header row with the given serial number; an empty result makes
        ' exportShijiRows(0) throw, so callers must pass a serial number that exists in
        ' kaikeiDataExportShiji.
        Dim filter As String = String.Format("SerialNumber = {0}", targetSerialNo)
        Dim exportShijiRows As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() =
            kaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(filter)
        Return exportShijiRows(0)

    End Function

#End Region

#End Region

#Region " ガイドコントロール用メッソド"

    ''' <summary>ガイドコントロールに表示させるデータ取得・ガイド定義を行います。</summary>
    ''' <remarks></remarks>
    Private Sub SetPopupGuideAll()

        ' These fill the guide dataset fields that DisplayGuideContorol indexes, so this must run
        ' before any guide is shown.
        Me.SetGuideDataType()
        Me.SetGuideNendoKbn()
        Me.SetGuideTsukisu()
        Me.SetGuideZengetsuKbn()

    End Sub

#Region "データ種別用標準ガイドコントロール用メッソド"

    ''' <summary>
    ''' データ種別用の標準ガイドコントロールにデータをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGuideDataType()

        '標準ガイドコントロールに表示させるデータを取得する。
        Me.guideDataTypeDs(0) = Me.GetGuideDs(KbnNameIDData.DataType_1)
        ' The four data type lists sit at indices 0 to 3, matching the parsed DataKbn that
        ' DisplayGuideContorol uses as the index.
        Me.guideDataTypeDs(1) = Me.GetGuideDs(KbnNameIDData.DataType_2)
        Me.guideDataTypeDs(2) = Me.GetGuideDs(KbnNameIDData.DataType_3)
        Me.guideDataTypeDs(3) = Me.GetGuideDs(KbnNameIDData.DataType_4)


        '標準ガイドを定義する。
        guiDataType.UserContext = Me.UserContext
        guiDataType.GuideTitle = "データ種別"
        ' Code index 0 and name index 1 match the Code and Name columns built by GetGuideDs.
        guiDataType.DataIndexTargetCode = 0
        guiDataType.DataIndexTargetName = 1
        Dim cols(1) As JalnorexGuide2.GuideColumnFormat
        cols(0).Name = "No."
        cols(0).ColumnWidth = GuideColumnWidthCode
        cols(0).Visible = True
        cols(1).Name = "データ種別"
        cols(1).ColumnWidth = GuideColumnWidthName
        cols(1).Visible = True
        guiDataType.ColumnFormats = cols


    End Sub

#End Region

#Region "年度区分用標準ガイドコントロール用メッソド"

    ''' <summary>
    ''' 年度区分用の標準ガイドコントロールにデータをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGuideNendoKbn()

        '標準ガイドコントロールに表示させるデータを取得する。
        Me.guideNendoKbnDs(0) = Me.GetGuideDs(KbnNameIDData.NendoKbn_1)
        ' Index 3 is shown for column 2 values 9, 10 and 11 when DataKbn is 0 or 1; otherwise
        ' DataKbn 0 and 2 use index 0, 1 uses index 1 and 3 uses index 2.
        Me.guideNendoKbnDs(1) = Me.GetGuideDs(KbnNameIDData.NendoKbn_2)
        Me.guideNendoKbnDs(2) = Me.GetGuideDs(KbnNameIDData.NendoKbn_3)
        Me.guideNendoKbnDs(3) = Me.GetGuideDs(KbnNameIDData.NendoKbn_4)

        '標準ガイドを定義する。
        guiNendoKbn.UserContext = Me.UserContext
        guiNendoKbn.GuideTitle = "年度区分"
        guiNendoKbn.DataIndexTargetCode = 0
        guiNendoKbn.DataIndexTargetName = 1
        Dim cols(1) As JalnorexGuide2.GuideColumnFormat
        cols(0).Name = "No."
        cols(0).ColumnWidth = GuideColumnWidthCode
        cols(0).Visible = True
        cols(1).Name = "年度区分"
        cols(1).ColumnWidth = GuideColumnWidthName
        cols(1).Visible = True
        guiNendoKbn.ColumnFormats = cols
    End Sub

#End Region

#Region "月数用の標準ガイドコントロール用メッソド"

    ''' <summary>
    ''' 月数区分用の標準ガイドコントロールにデータをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGuideTsukisu()

        '標準ガイドコントロールに表示させるデータを取得する。
        Me.guideTsukisuDs(0) = Me.GetGuideDs(KbnNameIDData.TsukisuKbn_1)

        ' Copy gives an independent dataset, so deleting a row here leaves the full list at index
        ' 0 unchanged.
        Dim tmp As DataSet = Me.guideTsukisuDs(0).Copy

        Dim foundRow() As DataRow = tmp.Tables(0).Select("Code = 15")

        ' Select is assumed to find a row with Code 15; if the master has none, foundRow(0)
        ' throws.
        foundRow(0).Delete()

        ' AcceptChanges removes the deleted row for good, so the guide never shows it.
        tmp.AcceptChanges()

        Me.guideTsukisuDs(1) = tmp


        '標準ガイドを定義する。
        guiTsukisu.UserContext = Me.UserContext
        guiTsukisu.GuideTitle = "月数"
        guiTsukisu.DataIndexTargetCode = 0
        guiTsukisu.DataIndexTargetName = 1
        Dim cols(1) As JalnorexGuide2.GuideColumnFormat
        cols(0).Name = "No."
        cols(0).ColumnWidth = GuideColumnWidthCode
        cols(0).Visible = True
        cols(1).Name = "月数"
        cols(1).ColumnWidth = GuideColumnWidthName
        cols(1).Visible = True
        guiTsukisu.ColumnFormats = cols
    End Sub

#End Region

#Region "前月区分用の標準ガイドコントロール用メッソド"

    ''' <summary>
    ''' 前月区分用の標準ガイドコントロールにデータをセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGuideZengetsuKbn()

        '標準ガイドコントロールに表示させるデータを取得する。
        Me.guideZengetsuKubunDs = Me.GetGuideDs(KbnNameIDData.ZengetsuKbn)

        '標準ガイドを定義する。
        guiZengetsuKbn.UserContext = Me.UserContext
        ' Unlike the other guides, month-before division uses one dataset, not an array.
        guiZengetsuKbn.GuideTitle = "前月区分"
        guiZengetsuKbn.DataIndexTargetCode = 0
        guiZengetsuKbn.DataIndexTargetName = 1
        Dim cols(1) As JalnorexGuide2.GuideColumnFormat
        cols(0).Name = "No."
        cols(0).ColumnWidth = GuideColumnWidthCode
        cols(0).Visible = True
        cols(1).Name = "前月区分"
        cols(1).ColumnWidth = GuideColumnWidthName
        cols(1).Visible = True
        guiZengetsuKbn.ColumnFormats = cols
    End Sub

#End Region

    ''' <summary>
    ''' ガイドでセットするデータを取得する関数
    ''' </summary>
    ''' <param name="nameID">データを取得するガイドの名称マスタID</param>
    ''' <returns>ガイドデータをコントロールにセットするためのデータセット</returns>
    ''' <remarks></remarks>
    Private Function GetGuideDs(ByVal nameID As Integer) As DataSet

        ''ガイドに表示するデータを取得
        'ガイドでセットするデータを取得する関数
        Dim rs As DataSet = New DataSet

        'データセットのデータテーブル設定
        rs.Tables.Add()
        ' Code is Integer and Name is String; the guides read them by index 0 and 1.
        rs.Tables(0).Columns.Add(New DataColumn("Code", GetType(Integer)))
        rs.Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))

        ' RowFilter and Sort are set on the table's DefaultView, which is shared, so every call
        ' replaces the filter left by the previous one.
        Dim dv As DataView = Me.shosaiInputData.KbnNameInfoData.M_ZaiKbnNameInfo.DefaultView
        dv.RowFilter = "KbnNameID = " + nameID.ToString()
        dv.Sort = "KbnNameItemID"

        Dim newRow As DataRow
        Dim rowView As DataRowView
        ' Each master row of the requested KbnNameID becomes one guide row, in KbnNameItemID
        ' order, with KbnNameItemID as Code and KbnNameItemName1 as Name, both passed through
        ' NullReplace.
        For Each rowView In dv
            'データテーブルへのデータの追加
            newRow = rs.Tables(0).NewRow()
            newRow.Item("Code") = NullReplace.NInt(rowView.Item("KbnNameItemID"))
            newRow.Item("Name") = NullReplace.NStr(rowView.Item("KbnNameItemName1"))
            rs.Tables(0).Rows.Add(newRow)
        Next

        ' AcceptChanges marks the new rows as unchanged, so the dataset has no pending changes
        ' when handed to a guide or copied.
        rs.AcceptChanges()

        Return rs

    End Function

    ''' <summary>
    ''' CF1キーに割り当てた機能で標準ガイドコントロールを表示する際に呼び出す関数
    ''' </summary>
    ''' <remarks>
    ''' ガイドコントロールが表示されていないときのみ呼び出されます
    ''' 各コントロールの属性にあったガイドデータを設定します
    ''' </remarks>
    Private Sub DisplayGuideContorol()

        'フォーカスのあるセルのカラムによって呼び出すガイドコントロールが異なる
        Select Case dgdKaikeiDataShosai.ActivePosition.Column
            ' SF2/SF3 are enabled only for the four guide columns; the guide close handlers turn
            ' them off again.
            Case 2, 4, 6, 8
                '案内キーに用意されているキーに機能を割り当てる。
                uclBaseFunction.SF2KeyText = Me.SF2KeyText
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = Me.SF3KeyText
                uclBaseFunction.SF3Enabled = True
        End Select

        ' CInt on the stored DataKbn string; the value is used directly as an index into
        ' guideDataTypeDs, so it must be 0 to 3.
        Dim DataKbn As Integer = CInt(codeKubunSettei.DataKbn)

        '各ガイドコントロールのタグにそれぞれの値をセットする。
        Select Case dgdKaikeiDataShosai.ActivePosition.Column
            Case 2
                guiDataType.TargetMRowSheetPosition = dgdKaikeiDataShosai.ActivePosition
                guiDataType.DisplayGuide(guideDataTypeDs(DataKbn))

            Case 4
                guiNendoKbn.TargetMRowSheetPosition = dgdKaikeiDataShosai.ActivePosition
                ' For example, DataKbn 1 with column 2 value 10 shows guideNendoKbnDs(3), and
                ' DataKbn 1 with value 4 shows guideNendoKbnDs(1). A DataKbn outside 0 to 3
                ' matches no case and no year guide opens.
                Select Case DataKbn
                    Case 0
                        'データ区分が0(金額データ)の場合

                        Dim msrw As Integer = dgdKaikeiDataShosai.ActivePosition.MRow
                        ' Assigning the cell value to Integer turns an empty cell into 0, which
                        ' falls to Case Else.
                        Dim SagakuID As Integer = dgdKaikeiDataShosai(msrw, 2).Value

                        Select Case SagakuID
                            Case 9, 10, 11
                                '差額データの場合、税込以外は表示しない
                                guiNendoKbn.DisplayGuide(guideNendoKbnDs(3))
                            Case Else
                                guiNendoKbn.DisplayGuide(guideNendoKbnDs(0))
                        End Select
                    Case 1
                        'データ区分が1(金額以外のデータ)の場合
                        Dim msrw As Integer = dgdKaikeiDataShosai.ActivePosition.MRow

                        Dim SagakuID As Integer = dgdKaikeiDataShosai(msrw, 2).Value

                        Select Case SagakuID
                            Case 9, 10, 11
                                '差額データの場合、税込以外は表示しない
                                guiNendoKbn.DisplayGuide(guideNendoKbnDs(3))
                            Case Else
                                guiNendoKbn.DisplayGuide(guideNendoKbnDs(1))
                        End Select
                    Case 2
                        'データ区分が2(テキストデータ)の場合
                        guiNendoKbn.DisplayGuide(guideNendoKbnDs(0))
                    Case 3
                        'データ区分が3(日付データ)の場合
                        guiNendoKbn.DisplayGuide(guideNendoKbnDs(2))
                End Select

            Case 6
                guiTsukisu.TargetMRowSheetPosition = dgdKaikeiDataShosai.ActivePosition

                ' Column 2 values 3, 5, 7, 13 and 15 get the full month list; every other value,
                ' including an empty cell, gets the list without code 15.
                Select Case dgdKaikeiDataShosai.Item(dgdKaikeiDataShosai.ActivePosition.MRow, 2).Value

                    Case 3, 5, 7, 13, 15
                        guiTsukisu.DisplayGuide(guideTsukisuDs(0))
                    Case Else '短高固を含む
                        guiTsukisu.DisplayGuide(guideTsukisuDs(1))
                End Select

            Case 8
                guiZengetsuKbn.TargetMRowSheetPosition = dgdKaikeiDataShosai.ActivePosition
                ' The month-before guide shows the same single list on every row, whatever the
                ' row's other values are.
                guiZengetsuKbn.DisplayGuide(guideZengetsuKubunDs)

        End Select

    End Sub

#End Region

End Class
