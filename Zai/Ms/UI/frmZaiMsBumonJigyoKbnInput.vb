' Loads each department's business category through a gateway, shows the departments sorted by
' code in a grid, lets the user pick a category per row from a combo, and writes the result back
' through the same gateway. Load fetches the data first, then sets the sixth-category flag and the
' name rows; only after that does SetList build the combo template from them, bind the grid and
' fill each row's name column. Edits go through SetJigyoName, which stores the code and refreshes
' the name beside it. WriteDB runs SaveData to copy the grid codes into the department rows by
' BumonCode, then calls SetData.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>部門による事業区分登録画面</summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsBumonJigyoKbnInput

    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds every dataset returned by GetData and passed to SetData. KomonsakiInfoData and
    ''' BumonInfoData read through this field, so they throw until Load has assigned it.
    ''' </summary>
    Private m_BumonJigyoKbnInputResultData As ZaiMsBumonJigyoKbnInputResultData
    ''' <summary>データバインド用コレクションクラス</summary>
    ''' <remarks></remarks>
    Private Property BumonJigyoKbnInputResultData() As ZaiMsBumonJigyoKbnInputResultData
        Get
            Return m_BumonJigyoKbnInputResultData
        End Get
        Set(ByVal value As ZaiMsBumonJigyoKbnInputResultData)
            m_BumonJigyoKbnInputResultData = value
        End Set
    End Property
    ''' <summary>顧問先情報</summary>
    ''' <remarks></remarks>
    Private ReadOnly Property KomonsakiInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            ' Only the first row of this table is used, in SetJigyoName, to supply the category
            ' names shown beside each department.
            Return m_BumonJigyoKbnInputResultData.CmmKomonsakiInfo
        End Get
    End Property
    ''' <summary>事業区分名称情報</summary>
    ''' <remarks></remarks>
    Private ReadOnly Property JigyoKbnName() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        Get
            Return m_JigyoKbnNameInfoData
        End Get
    End Property
    ''' <summary>
    ''' Holds the name rows matching the KbnNameID filter. Load assigns it before SetList, because
    ''' the template loop reads its length.
    ''' </summary>
    Private m_JigyoKbnNameInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    ''' <summary>部門情報</summary>
    ''' <remarks></remarks>
    Private Property BumonInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        Get
            ' Reads and writes the department dataset inside the result data. The grid binds to
            ' its table's default view, and SaveData writes into its rows.
            Return m_BumonJigyoKbnInputResultData.CmmZaiKomonsakiBumonInfo
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
            m_BumonJigyoKbnInputResultData.CmmZaiKomonsakiBumonInfo = value
        End Set
    End Property
#Region "画面項目定数定義"
    ''' <summary>
    ''' 画面項目定数定義：列名称
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum JigyoKbn As Integer
        ''' <summary>
        ''' The integer values match the codes stored in the category column. SetJigyoName maps 0 to
        ''' a blank name and 1 to 6 to JigyoName1 to JigyoName6; other codes leave the name cell
        ''' unchanged.
        ''' </summary>
        Other = 0
        Jigyo1 = 1
        Jigyo2 = 2
        Jigyo3 = 3
        Jigyo4 = 4
        Jigyo5 = 5
        Jigyo6 = 6
    End Enum
    ''' <summary>明細:事業区分列</summary>
    ''' <remarks></remarks>
    Private Const ColumnJigyoKbnIndex As Integer = 3 '事業区分のインデックス
#End Region

    'コントロール発生イベント
    ''' <summary>画面読込処理</summary>
    ''' <param name="sender">このイベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントの発生時の状況を格納しているインスタンス</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBumonJigyoKbnInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure during loading shows the message and closes the form.
        Try
            Dim serviceGatewayBumonJigyoKbnInput As New ZaiMsBumonJigyoKbnInputBusinessLogicGW
            ' Filter for the name table, used when the name rows are selected below.
            Dim condition As String = String.Format("KbnNameID = {0}", 58)
            ' Must come first, because every property read below goes through the returned result
            ' data.
            m_BumonJigyoKbnInputResultData = serviceGatewayBumonJigyoKbnInput.GetData(UserContext)

            ' Offers the sixth category if the utility allows it or if any department already
            ' holds "6", so a stored "6" still has a combo item. Example: the utility returns
            ' False and one row has "6", so Count() is 1 and the flag becomes True.
            If Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.CanUseJigyoDai6Shu(UserContext) OrElse 1 <= BumonInfoData.M_CmmZaiKomonsakiBumonInfo.AsEnumerable().Where(Function(r As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow) r.JigyoKbn = "6").Count() Then
                m_isNeedDai6Shu = True
            End If

            m_JigyoKbnNameInfoData = BumonJigyoKbnInputResultData.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select(condition)

            ' Initializes the sheet before the tab and read-only settings are applied to it.
            dgdCmmKomonsakiBumonInfo.Controller.InitSheet()

            dgdCmmKomonsakiBumonInfo.Controller.IsCellMoveOnTab = True

            ' Makes the grid read-only in this mode. The Closing handler still calls WriteDB.
            If Me.IsPastNoEdit = True Then
                '編集区分を参照にする
                dgdCmmKomonsakiBumonInfo.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
            End If

            '<明細>
            SetList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>画面終了処理</summary>
    ''' <param name="sender">このイベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントの発生時の状況を格納しているインスタンス</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBumonJigyoKbnInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Every close of the form tries to save. An exception is only shown and the close is not
        ' cancelled, so unsaved edits can be lost.
        Try
            '保存処理
            WriteDB()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>CellNotify処理</summary>
    ''' <param name="sender">このイベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントの発生時の状況を格納しているインスタンス</param>
    ''' <remarks></remarks>
    Private Sub dgdCmmKomonsakiBumonInfo_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdCmmKomonsakiBumonInfo.CellNotify
        Try

            '値が変更された場合
            '事業区分名の表示
            Select Case (e.Name)
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueFixed
                    ' A confirmed value passes the active cell's value to SetJigyoName, which
                    ' writes it into the category column of that row and refreshes the name
                    ' column.
                    SetJigyoName(e.Position.MRow, CStr(dgdCmmKomonsakiBumonInfo.ActiveCell.Value))
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("事業区分切替時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>MouseWheel処理</summary>
    ''' <param name="sender">このイベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントの発生時の状況を格納しているインスタンス</param>
    ''' <remarks></remarks>
    Private Sub dgdCmmKomonsakiBumonInfo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdCmmKomonsakiBumonInfo.MouseWheel
        ' Wheel scrolling of the grid is always suppressed. If e is not a HandledMouseEventArgs,
        ' TryCast yields Nothing, the Catch swallows the resulting exception, and scrolling is not
        ' blocked.
        Try
            ' MouseWheel イベントの場合、引数 e は HandledMouseEventArgs。
            Dim handledEventArgs As System.Windows.Forms.HandledMouseEventArgs = TryCast(e, System.Windows.Forms.HandledMouseEventArgs)

            ' MouseWheel ハンドラでマウスのスクロールを禁止する場合、Handled を true に設定する。
            ' 禁止しない場合、Handled を false に設定する。
            handledEventArgs.Handled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>LeaveEdit処理</summary>
    ''' <param name="sender">このイベントを発生させたオブジェクト</param>
    ''' <param name="e">イベントの発生時の状況を格納しているインスタンス</param>
    ''' <remarks></remarks>
    Private Sub dgdCmmKomonsakiBumonInfo_LeaveEdit(ByVal sender As Object, _
                                                    ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdCmmKomonsakiBumonInfo.LeaveEdit
        Try
            ' Same refresh as the ValueFixed case, but the row comes from the active position
            ' instead of the event.
            SetJigyoName(dgdCmmKomonsakiBumonInfo.ActivePosition.MRow, CStr(dgdCmmKomonsakiBumonInfo.ActiveCell.Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門一覧でセルの編集が確定したときの処理で例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F9:出力指示・F10:確認へ(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            'F9が使用可能ならば
            If uclBaseFunction.F9Enabled = True Then

                ' Saves only when the grid has at least one row. The output dialog opens either
                ' way.
                If 1 <= dgdCmmKomonsakiBumonInfo.MaxMRows Then
                    ' Commits any pending cell edit, so SaveData reads the current values.
                    Me.Validate()

                    ' The active cell is remembered before saving and restored afterwards, so
                    ' focus returns to the same cell.
                    Dim bf As GrapeCity.Win.ElTabelle.MPosition = dgdCmmKomonsakiBumonInfo.ActivePosition
                    WriteDB()
                    ' After SetData, this resets the row states to Unchanged, so only edits made
                    ' later count as pending changes when the form closes.
                    BumonJigyoKbnInputResultData.CmmZaiKomonsakiBumonInfo.AcceptChanges()
                    dgdCmmKomonsakiBumonInfo.ActivePosition = bf
                End If

                ' The Using block disposes the output form once its modal dialog returns.
                Using frmOutputInstruction As New Jalnorex.Ixvorio.Zai.Ms.UI.frmZaiMsBumonJigyoKbnOutput()
                    FormController.Instance.ShowDialog(frmOutputInstruction, Me, Nothing)
                End Using
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力指示実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F9:出力指示・F10:確認へ(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            'F10が使用可能ならば
            If uclBaseFunction.F10Enabled = True Then
                ' F10 only moves focus to the confirm button; it neither saves nor closes.
                btnBaseAffirmation.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>F12:終了(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'F12が使用可能ならば
            If uclBaseFunction.F12Enabled = True Then
                ' Close raises Closing, which saves through WriteDB.
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF6:明細前進(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            'SF6が使用可能ならば
            If uclBaseFunction.SF6Enabled = True Then
                ' True scrolls the detail forward by a page; the SF7 handler passes False to
                ' scroll back.
                dgdCmmKomonsakiBumonInfo.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF7:明細後退(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            'SF7が使用可能ならば
            If uclBaseFunction.SF7Enabled = True Then
                dgdCmmKomonsakiBumonInfo.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細後退実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF12:全終了(基データより派生)</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            'SF12が使用可能ならば
            If uclBaseFunction.SF12Enabled = True Then
                ' Closes every form through the shared controller rather than only this one.
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
    'その他の関数

    ''' <summary>事業区分選択コンボの選択肢の初期値を設定</summary>
    ''' <remarks></remarks>
    Private Sub InitCmmKomonsakiBumonInfoTemplate()
        Dim template As GrapeCity.Win.ElTabelle.Template
        ' Works on a clone of the grid's template, so the grid changes only when the edited copy
        ' is reloaded below.
        template = DirectCast(dgdCmmKomonsakiBumonInfo.Template.Clone, GrapeCity.Win.ElTabelle.Template)

        Dim JigyoKbnCombo As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        ' With Editable set to False, the user can choose only the listed codes and cannot type
        ' free text.
        JigyoKbnCombo.Editable = False
        JigyoKbnCombo.DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.SearchAndKey
        JigyoKbnCombo.TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.TextBox
        JigyoKbnCombo.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Editing

        Dim CheckBoxesItem As GrapeCity.Win.ElTabelle.Editors.ComboItem

        ' Builds one item per name row, skipping index 6 unless m_isNeedDai6Shu is set. Example:
        ' with seven name rows and the flag False, the items are values 0 to 5; with only five
        ' rows, the items are 0 to 4 and no sixth item exists either way.
        For I As Integer = 0 To JigyoKbnName.Length - 1
            If I <> JigyoKbn.Jigyo6 OrElse _
               (I = JigyoKbn.Jigyo6 AndAlso m_isNeedDai6Shu) Then
                CheckBoxesItem = New GrapeCity.Win.ElTabelle.Editors.ComboItem
                CheckBoxesItem.Value = I.ToString
                CheckBoxesItem.Content = JigyoKbnName(I).KbnNameItemName1
                JigyoKbnCombo.Items.Add(CheckBoxesItem)
            End If

        Next

        '確保するセルの数は「行ヘッダーの数 + データの数」
        '今回の場合１行目の列部分なので「行ヘッダーの総和（2行）＋１」
        template.Cells(3, 0).Editor = JigyoKbnCombo


        ' The edited template is saved into a memory stream and loaded back into the grid, which
        ' is how the combo editor takes effect.
        Dim buf As New System.IO.MemoryStream
        GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(buf, template)
        dgdCmmKomonsakiBumonInfo.LoadTemplate(buf)
    End Sub

    ''' <summary>リスト表示処理</summary>
    ''' <remarks></remarks>
    Private Sub SetList()
        ' Painting is turned off while the template is reloaded and the data rebound, and turned
        ' back on at the end.
        dgdCmmKomonsakiBumonInfo.Redraw = False

        '明細コンボセット
        InitCmmKomonsakiBumonInfoTemplate()

        '並び順のソート　部門コード
        '並び順のソート
        Dim dv As DataView = BumonInfoData.M_CmmZaiKomonsakiBumonInfo.DefaultView
        ' Sorting the default view puts the grid rows in department-code order, which can differ
        ' from the table's own order. SaveData therefore matches rows by BumonCode, not by index.
        dv.Sort = "BumonCode asc"
        dgdCmmKomonsakiBumonInfo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.DataBind
        dgdCmmKomonsakiBumonInfo.DataSource = dv
        ' InitCell runs after binding, once the grid holds the data rows.
        dgdCmmKomonsakiBumonInfo.Controller.InitCell()

        ' Without a value argument, SetJigyoName only fills the name column from each row's bound
        ' category code. The row count is taken from the table, which equals the number of rows in
        ' the unfiltered view.
        For i As Integer = 0 To BumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1
            SetJigyoName(i)
        Next

        dgdCmmKomonsakiBumonInfo.Redraw = True
    End Sub


    ''' <summary>事業区分変更による項目発生処理</summary>
    ''' <param name="rowIndex">行indexは0始まり</param>
    ''' <param name="jigyoKbnValue">設定する事業区分</param>
    ''' <remarks></remarks>
    Private Sub SetJigyoName(ByVal rowIndex As Integer, Optional ByVal jigyoKbnValue As String = "")
        ' The name cell is the column immediately to the right of the category column, in the same
        ' row.
        Dim posJigyoKbn As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ColumnJigyoKbnIndex, 0)
        Dim posJigyoName As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ColumnJigyoKbnIndex + 1, 0)
        ' An empty value means refresh only; any other value is first written into the category
        ' cell.
        If Not jigyoKbnValue.Equals(String.Empty) Then
            dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoKbn, jigyoKbnValue, False, False, "オーバーフローが発生しました。")
        End If

        ' The first customer row supplies every name, so the customer table must contain at least
        ' one row.
        Dim selectedKomonsakiRow As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = KomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

        ' CInt throws on a null or non-numeric code, and the caller's Catch then shows the
        ' message. Example: "3" matches Jigyo3 and writes JigyoName3 into the name cell.
        Select Case CInt(dgdCmmKomonsakiBumonInfo.GetDBValue(posJigyoKbn))
            Case JigyoKbn.Other
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, DBNull.Value, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo1
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName1, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo2
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName2, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo3
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName3, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo4
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName4, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo5
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName5, False, False, "オーバーフローが発生しました。")
            Case JigyoKbn.Jigyo6
                dgdCmmKomonsakiBumonInfo.SetDBValue(posJigyoName, CType(selectedKomonsakiRow, Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).JigyoName6, False, False, "オーバーフローが発生しました。")
        End Select
        selectedKomonsakiRow = Nothing
    End Sub

    ''' <summary>データセット処理</summary>
    ''' <remarks>データセットに選択情報をマージしていく</remarks>
    Private Sub SaveData()

        Dim SelectIndex As Integer = 0
        ' Walks the grid rows and reads the category code and the department code, which sits in
        ' column 0.
        For SelectIndex = 0 To dgdCmmKomonsakiBumonInfo.MaxMRows - 1
            Dim jigyoKbnValue As String = CStr(dgdCmmKomonsakiBumonInfo.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(SelectIndex, ColumnJigyoKbnIndex, 0)))
            ' Single quotes are doubled so the code fits in the filter literal; for example O'X
            ' becomes 'O''X'.
            Dim rowInfos As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() = BumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", Convert.ToString(dgdCmmKomonsakiBumonInfo.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(SelectIndex, 0, 0))).Replace("'", "''")))
            ' Updates a row only when exactly one row matches and its code differs, so rows whose
            ' code is unchanged are not written to.
            If rowInfos IsNot Nothing AndAlso rowInfos.Length = 1 AndAlso _
               rowInfos(0).JigyoKbn.Equals(jigyoKbnValue) = False Then
                rowInfos(0).JigyoKbn = jigyoKbnValue
            End If
        Next
    End Sub

    ''' <summary>データベースへの書き込み処理</summary>
    ''' <remarks></remarks>
    Private Sub WriteDB()
        ' A new gateway is created for each write; SaveData must run before SetData so the dataset
        ' holds the grid's codes.
        Dim serviceGatewayBumonJigyoKbnInput As New ZaiMsBumonJigyoKbnInputBusinessLogicGW
        'データセットを作る
        SaveData()

        'データセットを設定し、データを書く
        serviceGatewayBumonJigyoKbnInput.SetData(UserContext, Me.BumonJigyoKbnInputResultData)


    End Sub

    ''' <summary>
    ''' Decides in Load whether the combo offers code 6, and must be set before
    ''' InitCmmKomonsakiBumonInfoTemplate runs.
    ''' </summary>
    Private m_isNeedDai6Shu As Boolean = False

    ''' <summary>TABキーや矢印キーでフォーカスを移動する</summary>
    ''' <param name="keyData">キーを識別するオブジェクト</param>
    ''' <returns>キーが処理された場合はtrue</returns>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Closes the focus cycle at the confirm button. Tab jumps to the first row's category
        ' cell, while Shift+Tab or Shift+Enter jumps to the last row's category cell.
        If Me.ActiveControl Is btnBaseAffirmation Then
            If keyData = Keys.Tab Then
                '確認ボタンにフォーカスが設定された状況でTABキーが入力された場合は、先頭行の事業区分にフォーカスを設定する
                dgdCmmKomonsakiBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, ColumnJigyoKbnIndex, 0)

                dgdCmmKomonsakiBumonInfo.Focus()
            ElseIf keyData = (Keys.Shift + Keys.Tab) OrElse keyData = (Keys.Shift + Keys.Enter) Then
                '確認ボタンにフォーカスが設定された状況で(Shift+Tab)または(Shift+Enter)キーが入力された場合は、最終行の事業区分にフォーカスを設定する
                dgdCmmKomonsakiBumonInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdCmmKomonsakiBumonInfo.MaxMRows - 1, ColumnJigyoKbnIndex, 0)
                dgdCmmKomonsakiBumonInfo.Focus()
            Else

                ' Any other key on the confirm button gets the standard handling.
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else

            Return MyBase.ProcessDialogKey(keyData)
        End If
        ' Returning True marks the key as handled, so the base class does not move focus a second
        ' time.
        Return True
    End Function

End Class
