' Binds ledger result data to the form's list and runs the form's lifecycle: load, close and the
' list's mouse, key and scroll events. The CZaiMotochoResultData setter points ShiwakeDataView at
' the result table and adds display and search columns. The current-row and previous-row
' properties map positions in that view to tannitsu info rows by SerialNumber. Load adds the
' scrollbar handler, then fetches database data, takes the lock, loads logic data and calls
' InitForm, in that order. Closing writes to the database and can switch the holder's current form
' name; Closed disposes the datasets and removes the scrollbar handler that Load added.
Imports Jalnorex.Ixvorio.Framework.Utilities
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Implant
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Common.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Drawing

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region " プロパティ "

    ''' <summary>データホルダー</summary>
    Private ReadOnly Property MyDataHolder As ZaiSwMotochoInputHolder
        Get
            ' DataHolder must be a ZaiFwShiwakeInputBaseDataHolder whose inner DataHolder is a
            ' ZaiSwMotochoInputHolder; DirectCast throws InvalidCastException if either type
            ' differs.
            Return DirectCast(DirectCast(DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiSwMotochoInputHolder)
        End Get
    End Property

    ''' <summary>伝票結果データ</summary>
    Private Shadows Property CZaiMotochoResultData As CZaiMotochoResultData
        Get
            Return Me.m_MotochoResultData
        End Get
        Set(value As CZaiMotochoResultData)
            Me.m_MotochoResultData = value
            ' The list view is replaced by the new table's DefaultView, so every index-based
            ' lookup below (CurrentDenpyoIndex, GetNextShiwakeData) works against this table's
            ' rows.
            Me.ShiwakeDataView = Me.m_MotochoResultData.C_ZaiMotochoResult.DefaultView

            '画面表示用に使用するカラムを追加する
            '勘定科目＋補助部分
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("JiKamokuHojoCode") Then
                ' Each Contains check lets the setter run again on the same table without
                ' Columns.Add throwing DuplicateNameException for a name already present.
                Dim temp As New DataColumn("JiKamokuHojoCode", GetType(String))
                ' Expression columns are read-only and recompute when their source columns change;
                ' e.g. JiKamokuCodeChar "1110" with JiHojoShiyoKbn True and JiHojoCode "01" gives
                ' "111001", and with JiHojoShiyoKbn False gives "1110".
                temp.Expression = "JiKamokuCodeChar+IIF(JiHojoShiyoKbn=True,JiHojoCode,'')"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If
            '相手勘定科目＋補助部分
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("AiteKamokuHojoCode") Then
                Dim temp As New DataColumn("AiteKamokuHojoCode", GetType(String))
                ' Same rule for the opposing side: the Aite code gets its Hojo code appended only
                ' when AiteHojoShiyoKbn is True.
                temp.Expression = "AiteKamokuCodeChar+IIF(AiteHojoShiyoKbn=True,AiteHojoCode,'')"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If

            '部門プロジェクト区分
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("JiBumonProjectKbn") Then
                Dim temp As New DataColumn("JiBumonProjectKbn", GetType(Boolean))
                ' True when either the Bumon or the Project usage flag is True; False only when
                ' both are False.
                temp.Expression = "IIF(JiBumonShiyoKbn=True OR JiProjectShiyoKbn=True,True,False)"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If

            '相手部門プロジェクト区分
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("AiteBumonProjectKbn") Then
                Dim temp As New DataColumn("AiteBumonProjectKbn", GetType(Boolean))
                temp.Expression = "IIF(AiteBumonShiyoKbn=True OR AiteProjectShiyoKbn=True,True,False)"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If

            'フィルター項目用カラム"FilterDate"
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("FilterDate") Then
                ' This column has no expression, so it is an ordinary writable column that starts
                ' as DBNull on every row; this setter never fills it.
                Dim temp As New DataColumn("FilterDate", GetType(String))
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If

            'サーチ項目用カラム"JiSeikyuSearch"
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("JiSeikyuSearch") Then
                Dim temp As New DataColumn("JiSeikyuSearch", GetType(String))
                ' Builds a "code:name" search string; e.g. JiSeikyuKbn "1" and JiSeikyuKbnName "A"
                ' give "1:A".
                temp.Expression = "JiSeikyuKbn+':'+JiSeikyuKbnName"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If
            ' Mirrors JiSeikyuSearch for the opposing side. The filter panel is handed the dataset
            ' only after all columns exist, so it sees the full column set.
            If Not Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Contains("AiteSeikyuSearch") Then
                Dim temp As New DataColumn("AiteSeikyuSearch", GetType(String))
                temp.Expression = "AiteSeikyuKbn+':'+AiteSeikyuKbnName"
                Me.m_MotochoResultData.C_ZaiMotochoResult.Columns.Add(temp)
            End If

            'フィルター対応のため格納するデータセットをパネルに設定する
            Me.pnlFilter.Data = m_MotochoResultData

        End Set
    End Property

    ''' <summary>
    ''' 現在伝票行
    ''' </summary>
    Protected Overrides ReadOnly Property CurrentShiwakeDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Returns Nothing for an empty view or an index outside 0 to Count-1; e.g. with Count
            ' 5, index 5 or -1 yields Nothing.
            If Me.ShiwakeDataView.Count = 0 OrElse
               Me.ShiwakeDataView.Count <= Me.CurrentDenpyoIndex OrElse Me.CurrentDenpyoIndex < 0 Then
                Return Nothing
            End If
            ' The view row is cast to a result row only to read SerialNumber, which is the key
            ' linking the list to the tannitsu info table.
            Dim serialNumber As Integer = _
                DirectCast(Me.ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow).SerialNumber

            ' FirstOrDefault gives Nothing when no info row has this SerialNumber, and only the
            ' first match if several share it.
            Return Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(row) row.SerialNumber = serialNumber)

        End Get
    End Property

    ''' <summary>
    ''' 前仕訳伝票行
    ''' </summary>
    ''' <remarks>入力モードの場合、複写バッファ行を返す。</remarks>
    Protected Overrides ReadOnly Property PreShiwakeDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' At index 0 there is no earlier row, except in Insert mode, where the copy-buffer row
            ' is still wanted.
            If CurrentDenpyoIndex = 0 AndAlso CurrentInputAreaMode <> InputAreaMode.Insert Then
                Return Nothing
            End If
            ' Returns Nothing when the index is at least Count+1; e.g. Count 3 and index 4.
            If Me.ShiwakeDataView.Count <= Me.CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If
            Dim index As Integer

            ' In Insert mode the copy source is the row at the current index, or the last row when
            ' the index is at or past the end; e.g. Count 3 and index 3 use index 2.
            If CurrentInputAreaMode = InputAreaMode.Insert Then
                If Me.CurrentDenpyoIndex >= Me.ShiwakeDataView.Count Then
                    index = Me.ShiwakeDataView.Count - 1
                Else
                    index = CurrentDenpyoIndex
                End If
                Return GetMotochoIndexShiwakeData(index)
            End If

            ' Outside Insert mode, the row comes from GetNextShiwakeData with False as its second
            ' argument; a Nothing result passes straight through.
            Dim nextShiwakeData As CZaiMotochoResultData.C_ZaiMotochoResultRow = GetNextShiwakeData(CurrentDenpyoIndex, False)
            If IsNothing(nextShiwakeData) Then
                Return Nothing
            End If
            Dim serialNumber As Integer = nextShiwakeData.SerialNumber

            Return Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(row) row.SerialNumber = serialNumber)

        End Get
    End Property

    ''' <summary>
    ''' 前仕訳伝票行(削除されていない行)
    ''' </summary>
    Protected Overrides ReadOnly Property PreShiwakeDenpyoNoDelete As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Only delegates, so both properties return the same row here; no separate deleted-row
            ' check is made.
            Return PreShiwakeDenpyo
        End Get
    End Property

    ''' <summary>
    ''' 軽減税率対象データ
    ''' </summary>
    Public ReadOnly Property KeigenZeiritsuData As List(Of ZaiZeiritsuData.M_ZaiZeiritsuRow)
        Get
            ' Returns Nothing without caching while ZeiritsuData is unset, so a call after it is
            ' loaded still builds the list.
            If Me.ZeiritsuData Is Nothing Then
                Return Nothing
            End If
            ' Lazy cache: the rows with ZeiritsuKbn "3" are collected once. Later changes to
            ' ZeiritsuData are not reflected while m_KeigenZeiritsuData stays set.
            If Me.m_KeigenZeiritsuData Is Nothing Then
                Me.m_KeigenZeiritsuData = (From zeiritsu As ZaiZeiritsuData.M_ZaiZeiritsuRow In Me.ZeiritsuData.M_ZaiZeiritsu Where zeiritsu.ZeiritsuKbn = "3").ToList
            End If
            Return Me.m_KeigenZeiritsuData
        End Get
    End Property

    ''' <summary>
    ''' 転記元仕訳依頼伝票先行仕訳一覧用DataView
    ''' </summary>
    Protected Overrides Property ShiwakeDataView As DataView
        Get
            ' Plain accessor; the CZaiMotochoResultData setter is what normally assigns this view.
            Return m_shiwakeDataView
        End Get
        Set(value As DataView)
            Me.m_shiwakeDataView = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳リスト格納コントロール
    ''' </summary>
    Protected Overrides ReadOnly Property dgdShiwakeList As JalnorexMultiRowSheetEx
        Get
            ' Routes base-class list operations to this form's dgdMotochoList.
            Return Me.dgdMotochoList
        End Get
    End Property

    ''' <summary>
    ''' 転記元単一仕訳依頼伝票情報
    ''' </summary>
    Protected Overrides Property TannitsuShiwakeData As CZaiTannitsuInfoData
        Get
            ' Has no own field: reads and writes go through ShiwakeInterfaceData.TannitsuInfoDs.
            Return Me.ShiwakeInterfaceData.TannitsuInfoDs
        End Get
        Set(value As CZaiTannitsuInfoData)
            Me.ShiwakeInterfaceData.TannitsuInfoDs = value
        End Set
    End Property
    ''' <summary>
    ''' 貸借区分(DB退避用)
    ''' </summary>
    Private Property ChoboKamokuKariKashiKbn() As String
        Get
            Return _ChoboKamokuKariKashiKbn
        End Get
        Set(ByVal Value As String)
            _ChoboKamokuKariKashiKbn = Value
        End Set
    End Property

#End Region

#Region " イベント "

    ''' <summary>
    ''' フォームロード時(最初に1度だけ)
    ''' </summary>
    Private Sub frmZaiSwMotochoInput_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Any exception shows a message and closes the form; the Finally block still marks the
        ' load done and shows the form.
        Try
            If Me.DesignMode Then Return
            ' The form stays hidden while loading; the Finally block makes it visible again on
            ' every path, including early returns.
            Me.Visible = False

            ' Added by hand rather than with Handles, and removed again in the Closed handler.
            AddHandler vsbDenpyoIchiran.ValueChanged, AddressOf vsbDenpyoIchiran_ValueChanged

            '2010.10.05 既にデータベース破棄しているため初期化
            Me.IsDataDispose = False

            'クエリ通知エラーの場合は閉じる。
            If Me.ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                ' Returning here still runs the Finally block, so isMainLoaded becomes True even
                ' though the form is closing.
                Me.CloseMe()
                Return
            End If

            '再描画OFF
            Me.dgdMotochoList.Visible = False

            ' The colour block only changes appearance; the steps after it run whether or not the
            ' colour change is on.
            If isFormColorChange Then
                ' フォームの背景色指定
                Me.BackColor = formBackColor
                pnlBaseUserArea.BackColor = formBackColor
                pnlBaseList.BackColor = formBackColor
                pnlBaseImplantGuide.BackColor = formBackColor
                pnlFilter.BackColor = formBackColor

                ' 入力エリアのコントロールの背景色を再帰的にすべて変更
                For Each ctrl In pnlInputArea.Controls
                    ' txtShohizeigaku is the one input-area control left out of the colour change.
                    If Not ctrl Is txtShohizeigaku Then
                        ctrlChangeColor(ctrl)
                    End If
                Next ctrl
                For Each ctrl In Me.Controls
                    ctrlChangeColor(ctrl)
                Next ctrl

                For Each ctrl In pnlBaseInput.Controls
                    ctrlChangeColor(ctrl)
                Next ctrl
                For Each ctrl In pnlBaseUserArea.Controls
                    ctrlChangeColor(ctrl)
                Next ctrl

                lblAdditionalInfoInput.Appearance.BackColorDisabled = formDisabledBackColor
                ' When ShiwakeColor is "2", the label text is also forced to white.
                If Me.ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") Then
                    lblAdditionalInfoInput.Appearance.ForeColor = Color.White
                End If

                'ボーダー
                lblKamokuCode.Appearance.BackColor = formBackColor
                lblHyphen.Appearance.BackColor = formBackColor
                lblHojoCode.Appearance.BackColor = formBackColor
                lblKamokuHyojiName.Appearance.BackColor = formBackColor
                lblKazeiKbnHyojiName.Appearance.BackColor = formBackColor
                uclBumon.BackColor = formBackColor
                lblBumonCode.Appearance.BackColor = formBackColor
                lblBumonName.Appearance.BackColor = formBackColor
                uclDenpyoDate.BackColor = formBackColor

                lblFromDenpyoMonth.Appearance.BackColor = formBackColor
                lblFromMonth.Appearance.BackColor = formBackColor
                lblFromToMonth.Appearance.BackColor = formBackColor
                lblToDenpyoMonth.Appearance.BackColor = formBackColor
                lblToMonth.Appearance.BackColor = formBackColor

                'ガイド
                KamokuGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                HojoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                BumonGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                ShohizeiGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                RensoTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                KeyTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                CodeTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                TorihikisakiGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                TannitsuJishoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                ShiwakeStackerGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)

                '処理設定
                uclShoriSettei.ForeColor = formForeColor
                uclShoriSettei.BackColor = formBackColor

                'マルチラインシート
                dgdMotochoList.AlterLineColor = False
                dgdMotochoList.SingleBorderColor = formSingleBorderColor
                dgdMotochoList.MRowColorPattern = New Color() {}
                dgdMotochoList.GrayAreaColor = formBackColor
                dgdMotochoList.FocusForeColor = formForeColor
                dgdMotochoList.FocusBackColor = formBackColor

                '仕訳辞書
                uclShiwakeJishoLabel.BackColor = formBackColor
                uclShiwakeJishoLabel.ForeColor = formForeColor
                uclShiwakeJishoLabelNumber.BackColor = formBackColor
                uclShiwakeJishoLabelNumber.ForeColor = formForeColor
                ctrlChangeColor(uclShiwakeJisho)
                ctrlChangeColor(uclShiwakeJisho.lblSelectDenpyoNumber)
                uclShiwakeJisho.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor
                lblSelectDenpyoNumber.BackColor = formBackColor
                lblSelectDenpyoNumber.ForeColor = formForeColor

                'シワケ書き
                lblShiwakeStackerNumber.BackColor = formBackColor
                lblShiwakeStackerNumber.ForeColor = formForeColor
                ctrlChangeColor(uclShiwakeStackerEditor)
                ctrlChangeColor(uclShiwakeStackerEditor.lblSelectDenpyoNumber)
                uclShiwakeStackerEditor.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor

                lblZeiGakuShiwakeAutoKbn.Appearance.BackColor = formBackColor
                lblZeiGakuShiwakeAutoKbn.Appearance.ForeColor = formForeColor

                lblRenzokuSearch.Appearance.BackColor = formBackColor
                lblRenzokuSearch.Appearance.ForeColor = formForeColor

                txtKessanKbn.Appearance.BackColor = formBackColor
                txtKessanKbn.Appearance.BackColorDisabled = formBackColor

                lblInfo.Appearance.ForeColor = formForeColor
                dgdMotochoList.UseReverseColor = False
                'サイズ
                dgdMotochoList.ActiveBorder = New BorderLine(formShiwakeActiveBorderColor, CType(13, BorderLineStyle))

                uclInputBaseFixGuide.ContentBackColor = formBackColor
                uclInputBaseFixGuide.ContentBorderColor = formSingleBorderColor
                uclInputBaseFixGuide.ForeColor = formForeColor
            End If
            ' Registered outside the colour block, so dgdMotochoList is always excluded from the
            ' fix guide.
            uclInputBaseFixGuide.FixGuideExclusionControlNames.Add("dgdMotochoList")

            dgdMotochoList.Controller.InitCell()

            ' Adds each template row-header height onto MRowHeight without resetting it first, so
            ' this sum is only right when Load runs once.
            For i As Integer = 0 To dgdMotochoList.Template.RowHeaders.MaxRows - 1
                MRowHeight += dgdMotochoList.Template.RowHeaders(0, i).Size.Height
            Next

            ' The progress steps at 40, 50, 60 and 100 mark each stage. Database data is read
            ' before SetStartupLockState uses KiKbn and the holder's From and To months, and logic
            ' data is read after the lock.
            ProgressValue(40)
            'DB関連取得処理
            GetDataFromDataBase()

            ProgressValue(50)

            'ロック処理
            SetStartupLockState(KiKbn, MyDataHolder.FromTsuki, MyDataHolder.ToTsuki)

            'ロジック関連取得処理
            GetDataFromLogic()

            ProgressValue(60)

            '2020.10.21 インプラント機能ガイドエリア追加
            'インプラント機能ガイドエリアの制御処理を行う
            ChangeImplantGuideArea(False)

            ProgressValue(100)
            ProgressClose()

            'Zai.Fw2 指摘対応 消費税額の削除
            lblZeiGakuShiwakeAutoKbn.Visible = False
            lblZeikomiZeinukiChangeKbn.Visible = False

            pnlShiwakeJisho.Visible = False
            pnlShiwakeStacker.Visible = False

            ''フィルタ関連初期処理
            ''初期処理時のイベントへの対応
            Me.IsReBindEnable = True

            ' IsReBindEnable is set just before this, so if Value changes, ValueChanged can rebind
            ' the list. The handler still returns early while Redraw is False.
            Me.vsbDenpyoIchiran.Value = 0

            InitForm()

            ' AddRange appends to modifiedSerialNumber, keeping any entries already there; a
            ' Nothing list from the holder is skipped.
            If MyDataHolder.ModifiedSerialNumber IsNot Nothing Then
                Me.modifiedSerialNumber.AddRange(MyDataHolder.ModifiedSerialNumber)
            End If

            Me.FilterPanelControl()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            'クローズ
            Me.CloseMe()
        Finally
            'ロード実行済みフラグ
            isMainLoaded = True
            Me.Visible = True
        End Try

    End Sub

    ''' <summary>
    ''' フォーム閉じる時
    ''' </summary>
    Private Sub frmZaiSwMotochoInput_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Form type names passed to CloseAt as its second argument.
        Dim noClearList As String() = _
            {GetType(frmZaiSwZaimu2Input).Name, GetType(frmZaiSwSuitochoInput).Name _
            , GetType(frmZaiSwFurikaeDenpyoInput).Name, GetType(frmZaiFwMenu).Name}
        Dim isAutoChangeForm As Boolean = False

        Try
            'クエリ通知エラーの場合は閉じる。
            If Me.ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                ' On a query notification error, returns before the database write, the form
                ' switch, CloseAt and the implant guide release.
                Return
            End If

            e.Cancel = False

            ' A silent close skips WriteDB and leaves CurrentFormName unchanged.
            If Not Me.IsSilentClose Then
                WriteDB(False)

                ' Outside KC mode, the holder's current form is set to the display instruction
                ' form name.
                If Not MyDataHolder.IsKcMode Then
                    MyDataHolder.CurrentFormName = "frmZaiSwMotochoHyojiShiji"
                    isAutoChangeForm = True
                End If
            End If

            ' btnBack clears isCloseAt before calling Close, so a back-button close skips CloseAt
            ' once and re-arms the flag; other closes call CloseAt.
            If Me.isCloseAt Then
                FormController.Instance.CloseAt(Me, noClearList, False)
            Else
                Me.isCloseAt = True
            End If

            If Not e.Cancel Then
                '2020.10.21 インプラント追加
                ReleaseImplantGuideInstance()
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' フォームが閉じられた時
    ''' </summary>
    Private Sub frmZaiSwMotochoInput_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed

        Try
            'DataSet, DataTable, DataViewの解放処理
            If Not Me.m_MotochoResultData Is Nothing Then
                ' The dataset is disposed through MarshalByValueComponent, which DataSet derives
                ' from, and the field is cleared so no later access reaches a disposed object.
                CType(Me.m_MotochoResultData, System.ComponentModel.MarshalByValueComponent).Dispose()
                Me.m_MotochoResultData = Nothing
            End If
            If Not Me.m_outputStyleData Is Nothing Then
                CType(Me.m_outputStyleData, System.ComponentModel.MarshalByValueComponent).Dispose()
                Me.m_outputStyleData = Nothing
            End If
            Me.jigyoNendoData = Nothing
            ' テーブル退避用データセットの解放処理
            Me.backupDataHolder = Nothing
            ' Matches the AddHandler in Load, so the scrollbar no longer calls into the closed
            ' form.
            RemoveHandler vsbDenpyoIchiran.ValueChanged, AddressOf vsbDenpyoIchiran_ValueChanged
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳訂正画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キーダウン時の処理
    ''' </summary>
    Private Sub frmZaiSwMotochoInput_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Try

            ' Only Page keys without Ctrl are handled: PageDown moves a page forward (True),
            ' PageUp a page back (False). With an empty list, Handled stays False.
            If Not e.Control Then
                Select Case e.KeyCode
                    Case Keys.PageDown
                        If Not HasShiwakeListData() Then
                            Return
                        End If
                        '上下移動
                        MoveShiwakeDenpyoRow(MoveDenpyo.Page, True)
                        e.Handled = True
                    Case Keys.PageUp
                        If Not HasShiwakeListData() Then
                            Return
                        End If
                        '上下移動
                        MoveShiwakeDenpyoRow(MoveDenpyo.Page, False)
                        e.Handled = True
                End Select
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳訂正画面でキーを押下したときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' "連続検索指示"クリック時
    ''' </summary>
    Private Sub frmZaiSwMotochoInput_mnuSwRenzokuSearchItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuSwRenzokuSearchItemClick
        Try

            CallRenzokuSearchShiji()

        Catch ex As System.Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("仕訳連続検索処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' 戻るボタンクリック時
    ''' </summary>
    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click

        Try
            '2010.11.09 画面終了時に例外が発生する問題を修正
            '自動復帰時に複数回閉じる現象が発生するため
            isCloseAt = False
            ' See the isCloseAt check in the Closing handler: clearing the flag here makes that
            ' handler skip CloseAt once.
            Me.Close()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("戻るボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' 元帳一覧クリック時
    ''' </summary>
    Private Sub dgdMotochoList_Click(sender As Object, e As System.EventArgs) Handles dgdMotochoList.Click
        Try

            '2010.06.15 BUC検出時、クリックを押し続けているとエラーのため明示的に指定
            If isItemHelpMode Then
                Return
            End If

            '下移動
            MoveShiwakeDenpyoRow(MoveDenpyo.Click, True)

            ' Focus moves to the first input control only when GetShiwakeDenpyoIndex(0) is zero or
            ' more.
            If 0 <= GetShiwakeDenpyoIndex(0) Then
                Me.GetFirstInputControl().Select()
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳一覧をクリックしたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' 元帳一覧にマウスが当たった時
    ''' </summary>
    Private Sub dgdMotochoList_MouseHover(sender As Object, e As System.EventArgs) Handles dgdMotochoList.MouseHover

        Try
            ' The flag follows HelpController at hover time and is cleared again on MouseLeave.
            If HelpController.Instance.IsItemHelp Then
                isItemHelpMode = True
                Return
            End If
            isItemHelpMode = False

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳一覧にマウスが当たった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' 元帳一覧からマウスが外れる時
    ''' </summary>
    Private Sub dgdMotochoList_MouseLeave(sender As Object, e As System.EventArgs) Handles dgdMotochoList.MouseLeave
        Try
            isItemHelpMode = False

            ' The flag is cleared before CheckShiwakeListAndInputArea runs on leaving the list.
            CheckShiwakeListAndInputArea()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳一覧からマウスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '処理を継続
        End Try

    End Sub

    ''' <summary>
    ''' 伝票一覧のスクロールバー操作時
    ''' </summary>
    Private Sub vsbDenpyoIchiran_ValueChanged(sender As Object, e As EventArgs)
        Try
            'デザイン時は処理終了
            If Me.DesignMode Then Return

            ' No rebind happens while the sheet-size-changed flag is set or while the grid has
            ' Redraw turned off.
            If m_mRowSheetSizeChanged Then Return
            '描画中も帰る
            If Me.dgdMotochoList.Redraw = False Then Return

            ' Rebinds the visible list to the new scroll position, passing True.
            ReBindShiwakeDenpyo(True)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


End Class
