' Lets the user pick a source account from the full account master and a target account from the
' accounts that share its summary group. It then swaps the two accounts' YosoKbn, TotalSeifuKbn
' and KariKashiKbn values and moves their report print rows across. Load fetches one result object
' from the business logic gateway, and every data source property reads and writes fields of that
' object. Picking a source row rebuilds the target list. The confirm button checks both picks,
' fills the update and delete tables in the same object and sends it back through the gateway.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Grid rows mirror their data tables index for index: input grid row i shows master row i, and
''' output grid row i shows OutputKamokuData row i. The cell events rely on this to map a clicked
''' row back to a KamokuNaibuID.
''' </summary>
<ClassVersion("10.0.0")> _
Public Class frmZaiSpExchangeKamokuYoso
    Inherits Zai.Fw.UI.frmZaiFwFormBase
#Region "[Const]"
    ''' <summary>無効な勘定科目内部ID</summary>
    Private Const InvalidKamokuNaibuID As Integer = -1
    ''' <summary>並び順</summary>
    Private Const ListSortExpression As String = "KamokuCodeChar"

    ''' <summary>この画面で利用する勘定科目マスタ項目グループ</summary>
    Private Enum KamokuListColumn As Integer
        ''' <summary>使用区分</summary>
        ShiyoKbn = 0
        ''' <summary>科目コード</summary>
        KamokuCode = 1
        ''' <summary>表示名称</summary>
        HyojiName = 2
        ''' <summary>要素区分</summary>
        YosoKbn = 3
        ''' <summary>要素区分名称</summary>
        YosoName = 4
    End Enum
#End Region

#Region "[Private Members]"
    ''' <summary>入替類データ</summary>
    Private m_ExchangeKamokuYosoResultData As New Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData

    ''' <summary>出力側勘定科目データ</summary>
    Private m_OutputKamokuData As New Zai.Fw.Data.ZaiKanjoKamokuData

#End Region

#Region "[Constructor]"
    ''' <summary>
    ''' Only builds the designer controls; no data is loaded until the Load event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "[Private Properties]"
    ''' <summary>入替類データ</summary>
    Private Property ExchangeKamokuYosoResultData() As Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData
        Get
            ' Load replaces this field with the gateway's GetData result. Because the data source
            ' properties read through this field, that replacement also changes which master,
            ' summary, report print and element tables they return.
            Return m_ExchangeKamokuYosoResultData
        End Get
        Set(ByVal value As Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData)
            m_ExchangeKamokuYosoResultData = value
        End Set
    End Property

    ''' <summary>表示データ（出力側）</summary>
    Private Property OutputKamokuData() As Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' Holds copies of the master rows listed as targets. ReSetKamokuOutputList and the
            ' confirm handler replace it with a new instance rather than clearing it, and the
            ' output grid code indexes it by grid row.
            Return m_OutputKamokuData
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiKanjoKamokuData)
            m_OutputKamokuData = value
        End Set
    End Property

#End Region

#Region "[Private Properties（データソース）]"
    ''' <summary>取得した勘定科目（DBからの取得分）マスタ（全件）データ</summary>
    Private Property KanjoKamokuData() As Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' Reads the master table from the shared result object, so rows edited through it,
            ' such as the swapped values in ExchangeKamokuYoso, are edited in the object later
            ' sent by SetData.
            Return m_ExchangeKamokuYosoResultData.ZaiKanjoKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiKanjoKamokuData)
            m_ExchangeKamokuYosoResultData.ZaiKanjoKamoku = value
        End Set
    End Property

    ''' <summary>合計科目データ</summary>
    Private Property GokeiKamokuData() As Zai.Fw.Data.ZaiGokeiKamokuData
        Get
            ' ReSetKamokuOutputList walks from an account's summary row to its sibling summary
            ' rows through GokeiNaibuID and ShukeisakiNaibuID in this table.
            Return m_ExchangeKamokuYosoResultData.ZaiGokeiKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiGokeiKamokuData)
            m_ExchangeKamokuYosoResultData.ZaiGokeiKamoku = value
        End Set
    End Property

    ''' <summary>帳票印字科目データ</summary>
    Private Property ChohyoInyoKamokuData() As Zai.Fw.Data.ZaiChohyoInyoKamokuData
        Get
            ' Report print rows whose InyoKamokuNaibuID values ExchangeKamokuYoso rewrites in
            ' place.
            Return m_ExchangeKamokuYosoResultData.ZaiChohyoInyoKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiChohyoInyoKamokuData)
            m_ExchangeKamokuYosoResultData.ZaiChohyoInyoKamoku = value
        End Set
    End Property

    ''' <summary>要素データ（全件）データ</summary>
    Private ReadOnly Property YosoData() As Zai.Fw.Data.ZaiYosoData
        Get
            ' Looked up per grid row by JimushoID, Komonsaki NaibuID and YosoKbn to fill the
            ' YosoKbn and YosoName columns.
            Return m_ExchangeKamokuYosoResultData.ZaiYoso
        End Get
    End Property

    ''' <summary>更新種別（勘定科目マスタ）データ</summary>
    Private Property UpdateKanjoKamokuData() As Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' ExchangeKamokuYoso fills this with copies of the two swapped master rows just before
            ' SetData.
            Return m_ExchangeKamokuYosoResultData.UpdateZaiKanjoKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiKanjoKamokuData)
            m_ExchangeKamokuYosoResultData.UpdateZaiKanjoKamoku = value
        End Set
    End Property

    ''' <summary>更新種別（帳票印字科目データ）：変更する帳票印字科目データ</summary>
    Private Property UpdateChohyoInyoKamokuData() As Zai.Fw.Data.ZaiChohyoInyoKamokuData
        Get
            ' Receives copies of report print rows after their InyoKamokuNaibuID has been swapped.
            Return m_ExchangeKamokuYosoResultData.UpdateZaiChohyoInyoKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiChohyoInyoKamokuData)
            m_ExchangeKamokuYosoResultData.UpdateZaiChohyoInyoKamoku = value
        End Set
    End Property

    ''' <summary>更新種別（帳票印字科目データ）：削除する帳票印字科目データ</summary>
    Private Property DeleteChohyoInyoKamokuData() As Zai.Fw.Data.ZaiChohyoInyoKamokuData
        Get
            ' Receives copies of the same report print rows taken before any change, so both old
            ' and new values travel to the gateway.
            Return m_ExchangeKamokuYosoResultData.DeleteZaiChohyoInyoKamoku
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiChohyoInyoKamokuData)
            m_ExchangeKamokuYosoResultData.DeleteZaiChohyoInyoKamoku = value
        End Set
    End Property

#End Region

#Region "[イベント]"
#Region "[フォーム系]"
    ''' <summary>
    ''' Order matters here. MaxMRows must be set from the master count before SetKamokuInputList,
    ''' which loops up to MaxMRows and reads master row i for grid row i. The output list is drawn
    ''' from the still-empty OutputKamokuData, so it starts with no rows and the target code field
    ''' unlinked.
    ''' </summary>
    Private Sub frmZaiSpExchangeKamokuYoso_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '入替類データを取得する
            ExchangeKamokuYosoResultData = (New Zai.Sp.UI.ServiceGateway.ZaiSpExchangeKamokuYosoBusinessLogicGW).GetData(Me.UserContext)

            '入力側データグリッドの行数を設定する
            dgdInputKamoku.MaxMRows = Me.KanjoKamokuData.M_ZaiKanjoKamoku.Count

            ' 入力側データグリッドをクリアする
            ' データソースは空の状態でデータグリッドを初期化する
            dgdInputKamoku.Controller.InitSheet()

            ' The target grid keeps its selection highlighted from the start. The source grid gets
            ' KeepHighlighted only once a row is picked, and it loses it after each exchange.
            dgdOutputKamoku.KeepHighlighted = True

            ' 出力側データグリッドをクリアする
            ' データソースは空の状態でデータグリッドを初期化する
            dgdOutputKamoku.Controller.InitSheet()

            '入力側データグリッドに表示する
            SetKamokuInputList()

            '出力側データグリッドに表示する
            SetKamokuOutputList()

        Catch ex As Exception
            ' Any failure while loading, including the gateway call, is shown in a dialog and the
            ' form stays open.
            UIUtil.ShowErrorMessage( _
                "画面読込時に例外が発生しました。" _
                , ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側科目コードにフォーカスする時
    Private Sub uclKamokuCodeInput_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCodeInput.Enter
        Try
            ' SF2 and SF3 act as guide page keys only while the source code field has focus. The
            ' Leave handler reverts them, and the SF2 and SF3 key handlers check the Enabled flags
            ' set here.
            If IsNothing(uclBaseFunction) = False Then
                uclBaseFunction.SF2KeyText = "案内前進"
                uclBaseFunction.SF2Enabled = True

                uclBaseFunction.SF3KeyText = "案内後退"
                uclBaseFunction.SF3Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "入替元科目コードにフォーカスする時に例外が発生しました。" _
                , ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側科目コードを検証した後
    Private Sub uclFromMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCodeInput.Validated
        Try
            ' An empty code is skipped, so clearing the field neither moves the grid nor rebuilds
            ' the target list.
            If uclKamokuCodeInput.Text.Equals(String.Empty) = False Then
                '入力側勘定科目一覧で選択した行をアクティブな状態に設定する
                SelectKamokuInputListRow()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "入替元科目コードを検証した後に例外が発生しました。" _
                , ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側科目コードからフォーカスが外れる時
    Private Sub uclKamokuCodeInput_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCodeInput.Leave
        Try
            If IsNothing(uclBaseFunction) = False Then
                ' Blank text and disabled flags make the SF2 and SF3 handlers exit early once
                ' focus has left the field.
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False

                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "入替元科目コードからフォーカスが外れる時に例外が発生しました。" _
                , ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側科目コードでポップアップガイドを選択した時
    Private Sub uclFromMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKamokuCodeInput.GuideSelected
        ' A pick from the popup guide takes the same path as typing a code and validating it.
        Try
            '入力側勘定科目一覧で選択した行をアクティブな状態に設定する
            SelectKamokuInputListRow()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入替元科目コードでポップアップガイドを選択した時に例外が発生しました。", _
                                     ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側データグリッドのセルをクリックしたとき
    Private Sub dgdInputKamoku_CellClick(sender As Object, e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdInputKamoku.CellClick
        Try
            ' The confirm handler switches highlighting off, so the first click after an exchange
            ' turns it back on.
            If dgdInputKamoku.KeepHighlighted = False Then
                dgdInputKamoku.KeepHighlighted = True
            End If

            ' e.Position.MRow indexes the master table directly. This holds because
            ' SetKamokuInputList writes master row i into grid row i.
            Dim newSelectKamokuNaibuID As Integer = KanjoKamokuData.M_ZaiKanjoKamoku(e.Position.MRow).KamokuNaibuID
            ' Exiting when the ID is unchanged keeps the target list as it is. Rebuilding it would
            ' reset the target code to the first target row and drop the user's target choice.
            If Me.uclKamokuCodeInput.GetKamokuNaibuID = newSelectKamokuNaibuID Then
                Exit Sub
            End If

            '選択された列の科目内部IDをDBValueとして設定する
            uclKamokuCodeInput.SetNaibuIDDBValue(newSelectKamokuNaibuID)

            '出力側勘定科目一覧を再設定する
            ReSetKamokuOutputList(newSelectKamokuNaibuID)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目一覧(入替元)のセルをクリックした" + _
                                     "ときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '入力側データグリッドで他のセルに移る前の処理
    Private Sub dgdInputKamoku_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdInputKamoku.LeaveCell
        Try
            If dgdInputKamoku.KeepHighlighted = False Then
                dgdInputKamoku.KeepHighlighted = True
            End If

            ' Uses the cell being moved to, so moving with the keyboard selects a source account
            ' the same way a click does.
            Dim newSelectKamokuNaibuID As Integer = KanjoKamokuData.M_ZaiKanjoKamoku(e.NewPosition.MRow).KamokuNaibuID

            If Me.uclKamokuCodeInput.GetKamokuNaibuID = newSelectKamokuNaibuID Then
                Exit Sub
            End If

            '選択された列の科目内部IDをDBValueとして設定する
            uclKamokuCodeInput.SetNaibuIDDBValue(newSelectKamokuNaibuID)

            '出力側勘定科目一覧を再設定する
            ReSetKamokuOutputList(newSelectKamokuNaibuID)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目一覧(入替元)で他のセルに移る前の" + _
                                     "処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '出力側データグリッドのセルをクリックしたとき
    Private Sub dgdOutputKamoku_CellClick(sender As Object, e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdOutputKamoku.CellClick
        Try
            ' Output grid row i holds OutputKamokuData row i, so the ID comes straight from that
            ' table. Only the target code field changes; no list is rebuilt.
            Dim newSelectKamokuNaibuID As Integer = OutputKamokuData.M_ZaiKanjoKamoku(e.Position.MRow).KamokuNaibuID

            If Me.uclKamokuCodeOutput.GetKamokuNaibuID = newSelectKamokuNaibuID Then
                Exit Sub
            End If

            uclKamokuCodeOutput.SetNaibuIDDBValue(newSelectKamokuNaibuID)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目一覧(入替先)のセルをクリックした" + _
                                     "ときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '出力側データグリッドで他のセルに移る前の処理
    Private Sub dgdOutputKamoku_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdOutputKamoku.LeaveCell
        Try
            ' Keyboard moves in the target grid pick the target account just as clicks do.
            Dim newSelectKamokuNaibuID As Integer = OutputKamokuData.M_ZaiKanjoKamoku(e.NewPosition.MRow).KamokuNaibuID

            If Me.uclKamokuCodeOutput.GetKamokuNaibuID = newSelectKamokuNaibuID Then
                Exit Sub
            End If

            uclKamokuCodeOutput.SetNaibuIDDBValue(newSelectKamokuNaibuID)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目一覧(入替先)で他のセルに移る前の" + _
                                     "処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Three checks run before any data changes: a source is chosen, a target is chosen, and the
    ''' two differ. Each failure marks the offending field, shows a message and returns focus to it.
    ''' After the exchange, the handler returns the source grid to its first cell and unlinks the
    ''' source field. It also clears the highlight, redraws the source list from the master, which
    ''' now shows the swapped YosoKbn, and empties the target list.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' GetKamokuNaibuID returning InvalidKamokuNaibuID (-1) means no account is linked to
            ' the field.
            If uclKamokuCodeInput.GetKamokuNaibuID() = InvalidKamokuNaibuID Then
                uclKamokuCodeInput.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_NotKamokuInputOutput", "", "", "", "", "", "")
                uclKamokuCodeInput.Focus()
                Exit Sub
            End If

            If uclKamokuCodeOutput.GetKamokuNaibuID() = InvalidKamokuNaibuID Then
                uclKamokuCodeOutput.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_NotKamokuInputOutput", "", "", "", "", "", "")
                uclKamokuCodeOutput.Focus()
                Exit Sub
            End If

            ' Example: source and target both linked to ID 42 fails this check, and the target
            ' field is flagged. ExchangeKamokuYoso needs two different IDs to find two master rows
            ' to swap.
            If uclKamokuCodeInput.GetKamokuNaibuID() = uclKamokuCodeOutput.GetKamokuNaibuID() Then
                uclKamokuCodeOutput.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SelectSameKamokuCode", "", "", "", "", "", "")
                uclKamokuCodeOutput.Focus()
                Exit Sub
            End If

            '入替処理
            ExchangeKamokuYoso()

            '処理終了のメッセージを表示する
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")

            '入力側データグリッドの再描画を無効に設定する
            dgdInputKamoku.Redraw = False

            '入力側データグリッドをアクティブな状態に設定する
            dgdInputKamoku.Focus()

            'アクティブセルを先頭セルに戻す
            dgdInputKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)

            '確認へボタンをアクティブな状態に設定する
            Me.btnBaseAffirmation.Focus()

            '入力側科目内部IDとの紐付けを解除する
            uclKamokuCodeInput.SetNaibuIDDBValue(DBNull.Value)

            '入力側科目のハイライトを解除する
            dgdInputKamoku.KeepHighlighted = False

            '入力側勘定科目一覧を再表示する
            SetKamokuInputList()

            '出力側勘定科目の表示データを初期化する
            OutputKamokuData = New Zai.Fw.Data.ZaiKanjoKamokuData

            '出力側勘定科目一覧を再表示する
            SetKamokuOutputList()

        Catch ex As Exception
            ' An exception from the exchange or the gateway jumps here, so the reset steps after
            ' ExchangeKamokuYoso are skipped and both selections stay on screen.
            UIUtil.ShowErrorMessage( _
                "確認ボタンクリック時に例外が発生しました。" _
                , ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region "[Function Key]"
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            If uclBaseFunction.F10Enabled = False Then
                Exit Sub
            End If

            ' F10 only moves focus to the confirm button; it does not raise the button's Click, so
            ' the exchange still needs the button itself.
            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へが押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled = False Then
                Exit Sub
            End If

            ' Closes only this form, unlike SF12, which closes through FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If uclBaseFunction.SF2Enabled = False Then
                Exit Sub
            End If

            ' True pages the source code field's guide forward, and SF3 passes False to page it
            ' backward.
            uclKamokuCodeInput.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If uclBaseFunction.SF3Enabled = False Then
                Exit Sub
            End If

            uclKamokuCodeInput.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発" + _
                                     "生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If


            ' Pages the target grid only when it has focus. Otherwise, including when a code field
            ' or button has focus, the source grid scrolls.
            If Me.ActiveControl Is dgdOutputKamoku Then
                dgdOutputKamoku.Controller.PageScroll(True)
            Else
                dgdInputKamoku.Controller.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled = False Then
                Exit Sub
            End If
            ' Same grid choice as SF6, scrolling backward.
            If Me.ActiveControl Is dgdOutputKamoku Then
                dgdOutputKamoku.Controller.PageScroll(False)
            Else
                dgdInputKamoku.Controller.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub MySF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Unlike the other keys, no Enabled flag is checked before closing.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#End Region

#Region "[クラス内共通処理]"
    ''' <summary>入力側勘定科目一覧を表示する</summary>
    Private Sub SetKamokuInputList()
        '再描画を無効にする
        dgdInputKamoku.Redraw = False

        ' The row count is not changed here; it stays at the master count set in Load. The
        ' exchange only edits master rows and never adds or removes them, so a redraw after an
        ' exchange keeps grid rows aligned with master rows.
        dgdInputKamoku.Clear()

        'データグリッドに表示する
        For rowIndex As Integer = 0 To dgdInputKamoku.MaxMRows - 1
            '要素情報を設定する
            Dim row As Zai.Fw.Data.ZaiYosoData.M_ZaiYosoRow = YosoData.M_ZaiYoso.FindByJimushoIDNaibuIDYosoKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).YosoKbn)

            '使用区分
            dgdInputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.ShiyoKbn), 0), NullReplace.NBool(KanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).ShiyoKbn), False, False, "オーバーフローが発生しました。")
            '科目コード
            dgdInputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.KamokuCode), 0), KanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).KamokuCode, False, False, "オーバーフローが発生しました。")
            '表示名称
            dgdInputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.HyojiName), 0), KanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).HyojiName, False, False, "オーバーフローが発生しました。")

            ' When no element row matches the account's YosoKbn, the YosoKbn and YosoName cells
            ' stay empty after the Clear above.
            If row IsNot Nothing Then
                '要素区分
                dgdInputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.YosoKbn), 0), row.YosoKbn, False, False, "オーバーフローが発生しました。")
                '要素名称
                dgdInputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.YosoName), 0), row.YosoName, False, False, "オーバーフローが発生しました。")
            End If
        Next

        '再描画を有効にする
        dgdInputKamoku.Redraw = True
    End Sub

    ''' <summary>出力側勘定科目一覧を表示する</summary>
    Private Sub SetKamokuOutputList()
        '再描画を無効にする
        dgdOutputKamoku.Redraw = False
        'データグリッドをクリア
        dgdOutputKamoku.Clear()
        ' The row count restarts at zero and grows through one AddLine call per OutputKamokuData
        ' row, so the grid ends with as many rows as the data.
        dgdOutputKamoku.MaxMRows = 0


        'データグリッドに表示する
        For rowIndex As Integer = 0 To OutputKamokuData.M_ZaiKanjoKamoku.Count - 1

            '要素情報を設定する
            Dim row As Zai.Fw.Data.ZaiYosoData.M_ZaiYosoRow = YosoData.M_ZaiYoso.FindByJimushoIDNaibuIDYosoKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, OutputKamokuData.M_ZaiKanjoKamoku(rowIndex).YosoKbn)

            '行を追加する
            dgdOutputKamoku.Controller.AddLine()

            '使用区分
            dgdOutputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.ShiyoKbn), 0), NullReplace.NBool(OutputKamokuData.M_ZaiKanjoKamoku(rowIndex).ShiyoKbn), False, False, "オーバーフローが発生しました。")
            '科目コード
            dgdOutputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.KamokuCode), 0), OutputKamokuData.M_ZaiKanjoKamoku(rowIndex).KamokuCode, False, False, "オーバーフローが発生しました。")
            '表示名称
            dgdOutputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.HyojiName), 0), OutputKamokuData.M_ZaiKanjoKamoku(rowIndex).HyojiName, False, False, "オーバーフローが発生しました。")

            If row IsNot Nothing Then
                '要素区分
                dgdOutputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.YosoKbn), 0), row.YosoKbn, False, False, "オーバーフローが発生しました。")
                '要素名称
                dgdOutputKamoku.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, CInt(KamokuListColumn.YosoName), 0), row.YosoName, False, False, "オーバーフローが発生しました。")
            End If
        Next

        ' The empty check below relies on that row count. With no target rows, the guide gets an
        ' empty data set and the target field is unlinked. Otherwise the guide offers only the
        ' listed targets, and the first one is preselected, which is the lowest KamokuCodeChar
        ' after ReSetKamokuOutputList's sort.
        dgdOutputKamoku.Redraw = True

        '出力側勘定科目が1つもない場合は
        If dgdOutputKamoku.MaxMRows = 0 Then
            '勘定科目コードのガイドデータを空のデータで初期化する
            uclKamokuCodeOutput.GuideData = New Zai.Fw.Data.ZaiKanjoKamokuData
            '勘定科目コードとの紐づきを解除する
            uclKamokuCodeOutput.SetNaibuIDDBValue(DBNull.Value)
        Else
            '勘定科目コードのガイドデータを出力側勘定科目の表示データで初期化する
            uclKamokuCodeOutput.GuideData = OutputKamokuData
            '出力側勘定科目の先頭行の科目内部IDを設定する
            uclKamokuCodeOutput.SetNaibuIDDBValue(OutputKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID)
        End If

    End Sub

    ''' <summary>出力側勘定科目一覧を再表示する</summary>
    ''' <param name="selectKamokuNaibuID">入力側勘定科目一覧で選択した行の科目内部ID</param>
    ''' <remarks>入力側勘定科目で選択した科目に紐づく、同小計・中計・大計・要素区分に該当する科目で出力側勘定科目一覧を再表示する</remarks>
    Private Sub ReSetKamokuOutputList(ByVal selectKamokuNaibuID As Integer)

        ' The target list is found in three steps. First, take the summary row the source account
        ' rolls up into. Next, take every summary row sharing that row's parent. Last, take every
        ' account rolling up into any of those rows. Example: the source is under summary 10,
        ' whose parent is 100, and summaries 10, 11 and 12 sit under 100. The account filter
        ' becomes ShukeisakiNaibuID = 10 OR ShukeisakiNaibuID = 11 OR ShukeisakiNaibuID = 12. If
        ' no summary row matches the first filter, the target list is left empty.
        Dim gokeiKamokuDataRow As Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        ' Receives the matching master rows sorted by ListSortExpression. They are copied with
        ' ImportRow into a new OutputKamokuData, so output grid row i lines up with table row i.
        Dim kanjoKamokuDataRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

        ' Fetches the source account through the framework gateway rather than from the cached
        ' master. The first returned row's ShukeisakiNaibuID gives the summary row the account
        ' rolls up into.
        Dim Kamoku As Zai.Fw.Data.ZaiKanjoKamokuData = _
            (New Zai.Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW).GetKamokuDataByNaibuID(UserContext, selectKamokuNaibuID)

        '出力側勘定科目に表示するデータを絞り込む条件を作成する
        Dim SelectFilter As String = _
            String.Format( _
                "GokeiNaibuID = {0}", _
                Kamoku.M_ZaiKanjoKamoku(0).ShukeisakiNaibuID)
        '合計科目を検索する
        gokeiKamokuDataRow = DirectCast(GokeiKamokuData.M_ZaiGokeiKamoku.Select(SelectFilter), Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        '出力側勘定科目に表示するデータを絞り込む条件を作成する
        If gokeiKamokuDataRow.Length > 0 Then
            ' The search now matches ShukeisakiNaibuID against the matched row's parent, so the
            ' array is replaced by all siblings, the matched row included.
            SelectFilter = _
                String.Format( _
                    "ShukeisakiNaibuID = {0}", _
                    gokeiKamokuDataRow(0).ShukeisakiNaibuID)
            '合計科目を検索する
            gokeiKamokuDataRow = DirectCast(GokeiKamokuData.M_ZaiGokeiKamoku.Select(SelectFilter), Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        '入力側科目の属する合計科目と同じグループの合計科目に該当する勘定科目検索条件を作成する
        If gokeiKamokuDataRow.Length > 0 Then
            ' Builds the OR chain from each sibling's GokeiNaibuID. If the sibling search found
            ' nothing, the else branch's -1 filter is used instead.
            For index As Integer = 0 To gokeiKamokuDataRow.Length - 1
                If index = 0 Then
                    '入力側科目の属する合計科目と同じグループの合計科目に該当する勘定科目検索条件を作成する
                    SelectFilter = _
                        String.Format( _
                            "ShukeisakiNaibuID = {0}", _
                            gokeiKamokuDataRow(index).GokeiNaibuID)
                Else
                    '入力側科目の属する合計科目と同じグループの合計科目に該当する勘定科目検索条件を作成する
                    SelectFilter = SelectFilter + _
                        String.Format( _
                            " OR ShukeisakiNaibuID = {0}", _
                            gokeiKamokuDataRow(index).GokeiNaibuID)
                End If
            Next
        Else
            '入力側科目の属する合計科目と同じグループの合計科目に該当する勘定科目検索条件を作成する
            SelectFilter = _
                String.Format("ShukeisakiNaibuID = {0}", _
                              "-1")
        End If


        '絞り込まれた行から勘定科目マスタ［出力側］に格納すべき行を抽出する
        kanjoKamokuDataRow = DirectCast(KanjoKamokuData.M_ZaiKanjoKamoku.Select(SelectFilter, ListSortExpression), Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        '出力側勘定科目の表示データをクリア
        OutputKamokuData = New Zai.Fw.Data.ZaiKanjoKamokuData
        '勘定科目マスタ［出力側］に格納する行を挿入
        For Each row In kanjoKamokuDataRow
            '勘定科目マスタ［出力側］に挿入
            OutputKamokuData.M_ZaiKanjoKamoku.ImportRow(row)
        Next

        '出力側勘定科目一覧を表示する
        SetKamokuOutputList()
    End Sub

    ''' <summary>入力側勘定科目一覧で選択した行をアクティブな状態に設定する</summary>
    Private Sub SelectKamokuInputListRow()
        'ガイドに入力された勘定科目コード
        Dim editKamokuString As String
        ' The text is compared with the code column by String.Equals, so the match is exact and
        ' case-sensitive.
        editKamokuString = uclKamokuCodeInput.Text

        'データグリッドで入力された勘定科目コード
        Dim list_KamokuCode As String

        ' The loop does not stop at a match, so if several rows share the code, the last one ends
        ' up active. After the loop, the target list is rebuilt from the field's linked ID whether
        ' or not any row matched.
        For RowIndex As Integer = 0 To dgdInputKamoku.MaxMRows - 1
            ' Column 1 is KamokuListColumn.KamokuCode.
            list_KamokuCode = NullReplace.NStr(dgdInputKamoku.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(RowIndex, 1, 0)))
            'データグリッドからガイドに入力された勘定科目コードと同じものを検索する
            If editKamokuString.Equals(list_KamokuCode) Then
                Dim activeCell As GrapeCity.Win.ElTabelle.MPosition
                activeCell = New GrapeCity.Win.ElTabelle.MPosition(RowIndex, 0, 0)
                '入力した勘定科目と同一の勘定科目を持つ行をアクティブな状態に設定する
                dgdInputKamoku.ActivePosition = activeCell
                Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(dgdInputKamoku, activeCell)
                dgdInputKamoku.Focus()
                '対象行が選択されていない状態なら選択した状態にする
                If dgdInputKamoku.KeepHighlighted = False Then
                    dgdInputKamoku.KeepHighlighted = True
                End If
            End If
        Next

        '出力側勘定科目一覧を再設定する
        ReSetKamokuOutputList(uclKamokuCodeInput.GetKamokuNaibuID)

    End Sub

    ''' <summary>入替処理を実行する</summary>
    Private Sub ExchangeKamokuYoso()
        '入力側科目内部ID
        Dim inputKamokuNaibuID As Integer = uclKamokuCodeInput.GetKamokuNaibuID()
        '出力側科目内部ID
        Dim outputKamokuNaibuID As Integer = uclKamokuCodeOutput.GetKamokuNaibuID()

        ' Select returns the rows for either ID in table order, not input first. This does not
        ' matter because the three values are swapped symmetrically. The confirm handler's checks
        ' supply two different valid IDs, and both must exist in the master for the two-row access
        ' below.
        Dim naibuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        ' These hold the first row's values so they survive being overwritten. Example: if row 0
        ' has YosoKbn X and row 1 has Y, then after the swap row 0 has Y and row 1 has X, and the
        ' same happens for TotalSeifuKbn and KariKashiKbn.
        Dim firstYosoKbn As String
        Dim firstTotalSeifuKbn As String
        Dim firstKariKashiKbn As String
        Dim updateZaiKanjoKamokuData As New Zai.Fw.Data.ZaiKanjoKamokuData

        ' Collects report print rows carrying their new InyoKamokuNaibuID.
        Dim updateZaiChohyoInyoKamokuData As New Zai.Fw.Data.ZaiChohyoInyoKamokuData

        ' For each ChohyoNumber, both accounts' rows are first copied here with their old values.
        ' Then their InyoKamokuNaibuID is swapped and they are copied to the update table.
        ' Example: with input ID 5, output ID 8 and report 2 holding rows A (5) and B (8), delete
        ' gets B(8) and A(5), and update gets A(8) and B(5). Output rows briefly hold -1, but the
        ' last loop overwrites that because Select returned the same row objects.
        Dim deleteZaiChohyoInyoKamokuData As New Zai.Fw.Data.ZaiChohyoInyoKamokuData

        '入力側科目と出力側科目について、要素区分・合計正負区分・貸借区分を入れ替える
        '科目内部ID=入力側科目内部IDまたは出力側科目内部IDに一致する行を抽出する
        naibuRow = DirectCast( _
            KanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0} OR KamokuNaibuID = {1}", inputKamokuNaibuID, outputKamokuNaibuID)), _
            Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        '抽出された行
        'まず、先頭行の値を退避しておく
        firstYosoKbn = naibuRow(0).YosoKbn
        firstTotalSeifuKbn = naibuRow(0).TotalSeifuKbn
        firstKariKashiKbn = naibuRow(0).KariKashiKbn
        '要素区分(内部）を入れ替える
        naibuRow(0).YosoKbn = naibuRow(1).YosoKbn
        naibuRow(0).TotalSeifuKbn = naibuRow(1).TotalSeifuKbn
        naibuRow(0).KariKashiKbn = naibuRow(1).KariKashiKbn

        '退避しておいた先頭行の値を使用して要素区分(内部）を入れ替える
        naibuRow(1).YosoKbn = firstYosoKbn
        naibuRow(1).TotalSeifuKbn = firstTotalSeifuKbn
        naibuRow(1).KariKashiKbn = firstKariKashiKbn

        ' Copies of the swapped rows go into a separate table. The rows in KanjoKamokuData were
        ' changed in place as well, which is what SetKamokuInputList shows after the exchange.
        updateZaiKanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(naibuRow(0))
        updateZaiKanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(naibuRow(1))

        '更新された勘定科目マスタのデータを設定する
        UpdateKanjoKamokuData = updateZaiKanjoKamokuData

        ' An empty filter makes the Max cover every row. Example: if report numbers 0 to 3 exist,
        ' the result is 3 and the loop runs four passes, one per ChohyoNumber. A number with no
        ' rows for either account adds nothing to the update or delete tables.
        Dim ChohyoMaxNumber As Integer = NullReplace.NInt(ChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.Compute("Max(ChohyoNumber)", ""))


        '帳票印字科目について、全ての帳票番号と帳票印字科目内部IDに対して以下の処理を行う
        For chohyoNumber As Integer = 0 To ChohyoMaxNumber
            'まず、入力側科目内部IDをもつ行を取得する
            Dim kamokuNaibuInput() As Zai.Fw.Data.ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = DirectCast( _
            ChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.Select(String.Format("ChohyoNumber = {0} AND InyoKamokuNaibuID = {1}", chohyoNumber, inputKamokuNaibuID), "HyoKbn, GyoRenban"), _
            Zai.Fw.Data.ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow())

            '次に出力側科目内部IDをもつ行を取得する
            Dim kamokuNaibuOutput() As Zai.Fw.Data.ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = DirectCast( _
            ChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.Select(String.Format("ChohyoNumber = {0} AND InyoKamokuNaibuID = {1}", chohyoNumber, outputKamokuNaibuID), "HyoKbn, GyoRenban"), _
            Zai.Fw.Data.ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow())

            '取得した「出力側科目内部IDを持つ行」について、その行をコピーして削除対象として登録する
            For Each row In kamokuNaibuOutput
                '削除対象帳票印字科目に行を挿入
                deleteZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.ImportRow(row)
                '挿入した行の内部IDを-1に書き換えて取消行にする
                row.InyoKamokuNaibuID = InvalidKamokuNaibuID
            Next


            '次に「入力側科目内部IDをもつ行」にループをかけ行ごとに以下の操作を行う
            For Each row In kamokuNaibuInput
                '削除対象帳票印字科目に行を挿入
                deleteZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.ImportRow(row)
                '行の印字対象科目内部IDに出力側科目内部ID（outputKamokuNaibuID)を設定
                row.InyoKamokuNaibuID = outputKamokuNaibuID
                '帳票印字科目のUpdateデータテーブル行を挿入
                updateZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.ImportRow(row)
            Next



            '最後に、出力側印字科目の操作を行う
            For Each row In kamokuNaibuOutput
                '行の印字対象科目内部IDに入力側科目内部ID（inputKamokuNaibuID)を設定
                row.InyoKamokuNaibuID = inputKamokuNaibuID
                '帳票印字科目のUpdateデータテーブル行を挿入
                updateZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.ImportRow(row)
            Next
        Next

        'Updateテーブルのデータを設定
        UpdateChohyoInyoKamokuData = updateZaiChohyoInyoKamokuData
        '削除データを設定
        DeleteChohyoInyoKamokuData = deleteZaiChohyoInyoKamokuData

        Dim ExchangeKamokuYosoBLLogic As New Zai.Sp.UI.ServiceGateway.ZaiSpExchangeKamokuYosoBusinessLogicGW
        ' SetData sends the whole result object, so the gateway receives the edited master and
        ' report print tables together with the update and delete tables filled above.
        ExchangeKamokuYosoBLLogic.SetData(UserContext, ExchangeKamokuYosoResultData)

    End Sub

#End Region

End Class
