' Implements the load sequence and control events of an input screen for the sub-accounts under
' one selected account. Load records which form opened this one. From the menu it must take an
' exclusive lock first. From other screens it reads the account's internal ID from a passed
' holder. It then fetches all master and balance data in one gateway call, keeps a copied "before"
' snapshot of the account and sub-account tables, resolves special account IDs, and calls SetData.
' Option-button handlers write straight into rowZaiKanjoKamokuData and raise hasPageUpdate. They
' are muted by isNoSet, and focus checks are muted by isNoLoad until Load has finished.
#Region "Imports"

Imports System.Transactions
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.SqlHelper

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

#End Region

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

#Region "定数"

#End Region

#Region "プロパティ"

    ''' <summary>デフォルト行数(DBへの設定値ではなく実際に画面で使用する行数)</summary>
    Private ReadOnly Property DefaultMRows As Integer
        Get
            ' When optSpaceHojoShiyoKbn0 is checked the grid uses a fixed 15 rows; otherwise it
            ' uses MaxRowCount, so the row count follows that option and not any stored value.
            If Me.optSpaceHojoShiyoKbn0.Checked Then
                Return 15
            End If

            Return MaxRowCount
        End Get
    End Property

    ''' <summary>
    ''' 端数処理設定データの取得・設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/12/18</create>
    ''' </history>
    Private Property ZaiFukaInfoShiyo As ZaiFukaInfoShiyoData
        Get
            ' Plain backing-field accessor with no logic. Load fills it from the gateway result,
            ' and btnKakuchoHojo_Click hands it to the extension dialog.
            Return Me.m_ZaiFukaInfoShiyo
        End Get
        Set(value As ZaiFukaInfoShiyoData)
            Me.m_ZaiFukaInfoShiyo = value
        End Set
    End Property
    ''' <summary>
    ''' 帳票別科目設定情報の取得・設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/12/18</create>
    ''' </history>
    Private Property ZaiFukaInfoKamokuSettei As ZaiFukaInfoKamokuSetteiData
        Get
            Return Me.m_ZaiFukaInfoKamokuSettei
        End Get
        Set(value As ZaiFukaInfoKamokuSetteiData)
            Me.m_ZaiFukaInfoKamokuSettei = value
        End Set
    End Property
    ''' <summary>
    ''' 拡張勘定科目クラス（表示用データ）の取得・設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/12/18</create>
    ''' </history>
    Private Property ZaiKakuchoKanjoKus As ZaiKakuchoKanjoKusData
        Get
            Return Me.m_ZaiKakuchoKanjoKus
        End Get
        Set(value As ZaiKakuchoKanjoKusData)
            Me.m_ZaiKakuchoKanjoKus = value
        End Set
    End Property
    ''' <summary>
    ''' 拡張補助クラス（表示用データ）の取得・設定
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/12/18</create>
    ''' </history>
    Private Property ZaiKakuchoHojoKus As ZaiKakuchoHojoKusData
        Get
            ' Like the three properties above, this only wraps its backing field. Load sets it
            ' once, and it is read only when the extension dialog is opened.
            Return Me.m_ZaiKakuchoHojoKus
        End Get
        Set(value As ZaiKakuchoHojoKusData)
            Me.m_ZaiKakuchoHojoKus = value
        End Set
    End Property


#End Region

#Region "フォームロード・アンロード処理"

    ''' <summary>
    ''' furigana is a WithEvents field, so this handler runs only after Load points it at the grid's
    ''' IME. Each ReadString is appended, not assigned, so readings from successive events build up
    ''' in tmpFurigana.
    ''' </summary>
    Private Sub Furigana_ResultString(sender As Object, e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString

        Try
            Me.tmpFurigana += e.ReadString

        Catch ex As Exception
            ShowErrorMessage("補助科目シートのResultString処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームロード時に呼び出されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/09/13</create>
    ''' </history>
    Private Sub frmZaiMsHojoKamokuInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Skips the whole load in the designer, where the gateway calls and lock below cannot run.
        If Me.DesignMode Then
            Return
        End If

        Try

            ' The form registered by FormController as parent wins. Only when none is registered
            ' does the Owner's type name serve as the parent name. Either way the name drives the
            ' menu check below and the Select Case on caller screens.
            If FormController.Instance.FindParentForm(Me) Is Nothing Then
                Me.parentFormName = Me.Owner.GetType.Name
            Else
                Me.parentFormName = FormController.Instance.FindParentForm(Me).FormID
            End If

            ' Only a menu launch takes the exclusive lock. If SetExclusion fails, the form is
            ' minimized and hidden before CloseMe so it never appears, and Load returns before any
            ' data is fetched.
            If Me.parentFormName.Equals(GetType(frmZaiFwMenu).Name) Then
                If Not Me.SetExclusion() Then
                    'ExclusionErrが発生した場合の処理
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()

                    hasExclusionErr = True

                    ' フォームを閉じる処理
                    Me.CloseMe()
                    Return
                Else
                    hasExclusion = True
                End If
            Else
                ' Launched from another screen, the caller's DataHolder must be a
                ' ZaiMsHojoInputHolder, or the cast throws into the catch below. SF12 is switched
                ' off and its label blanked for this path.
                Me.hojoInputHolder = CType(DataHolder, ZaiMsHojoInputHolder)

                Me.uclBaseFunction.SF12Enabled = False
                Me.uclBaseFunction.SF12KeyText = String.Empty
            End If

            'IMEプロパティを設定
            Me.furigana = Me.dgdHojoKamoku.Ime

            '基本情報・固定資産共通
            Dim ret As ZaiMsHojoKamokuInputResultData = (New ZaiMsHojoKamokuInputBusinessLogicGW).GetData(Me.UserContext)

            'データの設定
            Me.basicInfoData = ret.ZaiBasicInfoData 'ZaiBasicInfoData,
            ' Every dataset from the single GetData result is kept in a form field, so the rest of
            ' the form works from this one snapshot rather than re-querying.
            Me.komonsakiInfoData = ret.CmmKomonsakiInfoData 'CmmKomonsakiInfoData,
            Me.komonsakiEarlyShohizeiInfoData = ret.CmmKomonsakiEarlyShohizeiInfoData
            Me.zeiritsuData = ret.ZaiZeiritsuData 'ZaiZeiritsuData
            Me.kanjoKamokuData = ret.ZaiKanjoKamokuData 'ZaiKanjoKamokuData,
            Me.hojoKamokuData = ret.ZaiHojoKamokuData 'ZaiHojoKamokuData,
            Me.kbnNameInfoData = ret.ZaiKbnNameInfoData 'ZaiKbnNameInfoData
            Me.kazeiKbnData = ret.ZaiKazeiKbnData 'ZaiKazeiKbnData
            Me.kamokuZandakaData = ret.ZaiKamokuZandakaData 'ZaiKamokuZandakaData
            Me.hojoZandakaData = ret.ZaiHojoZandakaData 'ZaiHojoZandakaData

            ' 端数処理設定データの取得・設定
            Me.ZaiFukaInfoShiyo = ret.ZaiFukaInfoShiyoData
            ' 帳票別科目設定情報の取得・設定
            Me.ZaiFukaInfoKamokuSettei = ret.ZaiFukaInfoKamokuSetteiData
            ' 拡張勘定科目クラス（表示用データ）の取得・設定
            Me.ZaiKakuchoKanjoKus = ret.ZaiKakuchoKanjoKusData
            ' 拡張補助クラス（表示用データ）の取得・設定
            Me.ZaiKakuchoHojoKus = ret.ZaiKakuchoHojoKusData

            ' Invoice special-case data also comes from the same result object as the other
            ' datasets.
            Me.invoiceTokureiInfoData = ret.InvoiceTokureiInfoData '請求書特例情報データ

            '請求区分マスタ
            Me.seikyuKbnData = New ZaiFwSeikyuKbnLogicGW().GetSeikyuKbnMaster(Me.UserContext, Me.UserContext.Komonsaki.FromJigyoNendo, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, CType(0, ZaiFwConst.KiKbn)), Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

            ' 14/08/01 WALNUT-242
            '「前」の情報を作成
            '２年期用の勘定科目の前情報が必要になるため２年期使用されている場合は２年期の勘定科目を取得する必要がある
            Me.beforeKanjoKamokuData = CType(ret.ZaiKanjoKamokuData.Copy(), ZaiKanjoKamokuData)
            ' DataSet.Copy copies both schema and rows. Later edits to kanjoKamokuData and
            ' hojoKamokuData therefore leave these "before" tables unchanged for comparison.
            Me.beforeHojoKamokuData = CType(ret.ZaiHojoKamokuData.Copy(), ZaiHojoKamokuData)

            Dim swLogic As New ZaiFwShohizeiKbnLogicGW
            ' The tax-rate list uses the same validity date helper and the same period value as
            ' the billing-category master fetched above.
            Me.zeiritsuList = swLogic.GetZeiritsuListInput(Me.UserContext, Me.zeiritsuData, 0, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, CType(0, ZaiFwConst.KiKbn)))
            swLogic = Nothing

            Dim naibuID As Integer = 0

            ' Only the caller screens listed here pass an account. For a menu launch
            ' hojoInputHolder is never assigned, and this block is skipped.
            Select Case Me.parentFormName

                Case GetType(frmZaiMsKanjoKamokuInput).Name, _
                     GetType(frmZaiMsZandakaInput).Name, _
                     "frmZaiSwZaimu2Input", _
                     "frmZaiSwSuitochoInput", _
                    "frmPckaikeiMasterParamMapping", _
                    "frmZaiSwFurikaeDenpyoInput"

                    naibuID = Me.hojoInputHolder.KamokuNaibuID 'KamokuNaibuIDを取得

                    ' A KamokuNaibuID of 0 means no account was passed. rowZaiKanjoKamokuData then
                    ' stays unset, and the code-setting step after the tax guide is skipped.
                    If naibuID <> 0 Then
                        '画面上に表示される大科目データを抽出
                        Me.rowZaiKanjoKamokuData = Me.kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, naibuID)

                        '消費税情報
                        SetShohizeiInfo()
                    End If
            End Select

            Dim logic As New ZaiFwKanjoKamokuLogicGW
            Dim ds As ZaiKanjoKamokuData

            '食費科目の内部ID取得
            ds = logic.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "ShokuchiKanjo")
            ' Each special-account lookup takes the first row's KamokuNaibuID only when at least
            ' one row came back. An empty or missing result leaves the existing field value as it
            ' is.
            If Not ds Is Nothing Then
                If 0 < ds.M_ZaiKanjoKamoku.Count Then
                    Me.shokuchiNaibuID = ds.M_ZaiKanjoKamoku(0).KamokuNaibuID
                    ds.Dispose()
                    ds = Nothing
                End If
            End If

            '未成工事支出金科目の内部ID取得
            ds = logic.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "MiseiKojiShisyutsukin")
            If Not ds Is Nothing Then
                If 0 < ds.M_ZaiKanjoKamoku.Count Then
                    Me.miseikoujiNaibuID = ds.M_ZaiKanjoKamoku(0).KamokuNaibuID
                    ds.Dispose()
                    ds = Nothing
                End If
            End If

            '製造原価範囲の科目のうちプロジェクトを使用する科目の内部ID取得
            ds = logic.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "RangeSeizogenka")
            ' Collects every project-using account in the cost-of-manufacturing range.
            ' projectGenkaNaibuID must already be an array, even an empty one, because its Length
            ' is read before the first ReDim.
            If Not ds Is Nothing Then
                If 0 < ds.M_ZaiKanjoKamoku.Count Then
                    Dim drKanjo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                    For Each drKanjo In ds.M_ZaiKanjoKamoku
                        If drKanjo.ProjectShiyoKbn Then
                            'プロジェクトを使用する科目のKamokuNaibuIDを格納
                            ReDim Preserve Me.projectGenkaNaibuID(Me.projectGenkaNaibuID.Length)
                            Me.projectGenkaNaibuID(Me.projectGenkaNaibuID.Length - 1) = drKanjo.KamokuNaibuID
                        End If
                    Next
                    ds.Dispose()
                    ds = Nothing
                End If
            End If

            logic = Nothing

            '課税区分選択コントロールの設定
            Me.guiKazeiKbnGuide.KazeiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            ' Both the tax-type and business-category types come from the first client-info row,
            ' and both must be set before InitializeGuide builds the guide.
            Me.guiKazeiKbnGuide.JigyobunruiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            Me.guiKazeiKbnGuide.InitializeGuide()

            'カーソル移動設定をデフォルトで選択
            Me.optCursorIdoSettei0.Checked = True

            ' Only when an account was resolved from the holder is the code control preset, so
            ' SetData sees that account.
            If rowZaiKanjoKamokuData IsNot Nothing Then
                '科目コードの設定
                Me.uclKamokuCode.SetNaibuIDDBValue(rowZaiKanjoKamokuData.KamokuNaibuID)
            End If

            ' SetData runs after the account code is preset and before the code-dependent enabling
            ' below.
            Call SetData()

            '科目コード入力チェック
            If Not uclKamokuCode.Text.Equals(String.Empty) Then
                ' With an account already in the code box, the sub-account usage options are
                ' enabled for that account and focus skips past the code box.
                SetEnabledHojoShiyoKbn(uclKamokuCode.GetKamokuNaibuID)
                'フォーカス移動
                SelectNextControl(uclKamokuCode, True, True, True, True)
            End If

            '拡張補助ボタンの使用設定
            SetEnabledKakuchoHojo(False)

            '14/05/20 フォームロード時に書込不能かどうかを確認
            If Me.IsPastNoEdit Then
                ' Past periods that cannot be written are switched to a different grid edit type
                ' with IME disabled, so the loaded rows can be viewed but not typed into.
                Me.dgdHojoKamoku.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
                Me.dgdHojoKamoku.ImeMode = ImeMode.Disable
            End If

            'Ｆ３：更新等の処理を可にする
            Me.isNoLoad = True

        Catch ex As Exception
            ' Any failure in Load lands here before isNoLoad is set. The GotFocus checks on the
            ' code box then stay inactive.
            ShowErrorMessage("補助科目情報登録・訂正のLoad処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "フォームコントロール処理"

    ''' <summary>
    ''' 科目コードコントロールのEnter処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/09/16</create>
    ''' </history>
    Private Sub uclKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Enter
        ' The guide function is enabled only while the code box has focus; Leave turns it off
        ' again.
        Try
            'ガイドボタンの設定
            Me.SetEnabledGuideFunction(True)

        Catch ex As Exception
            ShowErrorMessage("科目コードのEnter処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コンボのGotFocusイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2013/09/16</create>
    '''   <modify></modify>
    ''' </history>
    Private Sub uclKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.GotFocus

        Try
            ' The tax-category guide is removed on every GotFocus, even before load completes,
            ' because this line runs ahead of the isNoLoad check.
            Me.guiKazeiKbnGuide.DeleteGuide()

            If Not Me.isNoLoad Then
                Exit Sub
            End If

            ' An MRow of -1 means the grid has no active row. Cell error checks are only
            ' meaningful otherwise.
            If Me.dgdHojoKamoku.ActivePosition.MRow <> -1 Then
                If Me.dgdHojoKamoku.Controller.IsCellError(Me.dgdHojoKamoku.ActivePosition) Then
                    Exit Sub
                End If
            End If

            ' When focus comes from the grid and the active cell is in column 0 or 4, Validate
            ' forces that cell's validation before anything else. The error check is repeated
            ' afterwards because validation can mark the cell in error.
            If Me.ActiveControl IsNot Me.uclKamokuCode AndAlso Me.dgdHojoKamoku.Enabled Then
                If Me.dgdHojoKamoku.ActivePosition.MRow <> -1 Then
                    '課税区分か補助コードのセルの場合
                    If Me.dgdHojoKamoku.ActivePosition.Column = 0 OrElse Me.dgdHojoKamoku.ActivePosition.Column = 4 Then
                        '入力チェックを行う
                        Me.Validate()
                        ' Re-reads the active position after Validate, since validation may have
                        ' changed it.
                        If Me.dgdHojoKamoku.ActivePosition.MRow <> -1 Then
                            If Me.dgdHojoKamoku.Controller.IsCellError(Me.dgdHojoKamoku.ActivePosition) Then
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If

            '現状維持チェック
            If IsScreenCheck(False) Then
                ' When IsScreenCheck(False) returns True, the handler stops here.
                Exit Sub
            End If

        Catch ex As Exception
            ShowErrorMessage("科目コードのGotFocus処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 科目コードコントロールのLeave処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''   <create>2013/09/16</create>
    ''' </history>
    Private Sub uclKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Leave
        Try
            'ガイドボタンの設定
            Me.SetEnabledGuideFunction(False)

            ' On leaving the code box, the text of the grid cell at multi-row 1, column 0 is kept
            ' in hojoCode.
            Me.hojoCode = Me.dgdHojoKamoku(1, 0, 0).Text

        Catch ex As Exception
            ShowErrorMessage("科目コードのLeave処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード選択時処理
    ''' </summary>
    ''' <param name="SelectData">ガイドで選択されたデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <create>2014/06/02　NARS-165 </create>
    ''' </history>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKamokuCode.GuideSelected
        ' Choosing from the guide applies the account the same way Validated does, then moves
        ' focus on, since a guide pick does not pass through a key exit.
        Try
            '科目マスタの情報を設定
            Call Me.SelectKamokuCode()
            'フォーカス移動
            SelectNextControl(uclKamokuCode, True, True, True, True)

        Catch ex As Exception
            ShowErrorMessage("科目コードのGuideSelected処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コードのValidated処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2014/03/22</create>
    ''' </history>
    Private Sub uclKamokuCode_Validated(sender As Object, e As EventArgs) Handles uclKamokuCode.Validated

        ' Typed codes are applied here on validation, so every way of entering a code ends in
        ' SelectKamokuCode.
        Try
            '科目マスタの情報を設定
            Call Me.SelectKamokuCode()

        Catch ex As Exception
            ShowErrorMessage("科目コードのValidated処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 科目コードからキー押下でフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub uclKamokuCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuCode.KeyExit

        Try

            ' Only the two exit keys tested here move focus explicitly to the next control. Other
            ' exit keys keep the control's default behaviour.
            If e.Key = CType(1, GrapeCity.Win.Input.ExitKeys) OrElse e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) Then
                SelectNextControl(uclKamokuCode, True, True, True, True)
            End If

        Catch ex As Exception
            ShowErrorMessage("科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

#End Region

#Region "ラジオボタン"

    ''' <summary>
    ''' 補助使用区分のCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2013/09/20</create>
    '''   <modify></modify>
    ''' </history>
    Private Sub optHojoShiyoKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optHojoShiyoKbn0.CheckedChanged, optHojoShiyoKbn1.CheckedChanged

        Try
            If isNoSet Then
                Exit Sub
            End If

            ' Both buttons of the pair raise this event. The flag is written to the row and pushed
            ' to the code control only when it actually differs, so repeated events do not resend
            ' it.
            If Me.rowZaiKanjoKamokuData.HojoShiyoKbn <> Me.optHojoShiyoKbn1.Checked Then
                Me.rowZaiKanjoKamokuData.HojoShiyoKbn = Me.optHojoShiyoKbn1.Checked
                Me.uclKamokuCode.SetHojoShiyoKbn(rowZaiKanjoKamokuData.KamokuNaibuID, rowZaiKanjoKamokuData.HojoShiyoKbn)
            End If

            If Me.optHojoShiyoKbn1.Checked Then
                Me.optHojoShiyoKbn1.Focus()
                Me.pnlSpaceHojoShiyoKbn.Enabled = True
                Me.pnlHojoNameTenkiKbn.Enabled = True
                Me.pnlHojoMeisai.Enabled = True

                ' isNoSet is still False here, so setting these buttons fires their own handlers.
                ' Those write the same row values back and raise hasPageUpdate.
                If Me.rowZaiKanjoKamokuData.HojoNameTenkiKbn Then
                    Me.optHojoNameTenkiKbn1.Checked = True
                Else
                    Me.optHojoNameTenkiKbn0.Checked = True
                End If

                If Me.rowZaiKanjoKamokuData.HojoMeisaiOutputKbn Then
                    Me.optHojoMeisaiOutput1.Checked = True
                Else
                    Me.optHojoMeisaiOutput0.Checked = True
                End If

            Else
                ' Turning sub-accounts off disables the space-row, name-transfer and detail-output
                ' panels together.
                Me.optHojoShiyoKbn0.Focus()
                Me.pnlSpaceHojoShiyoKbn.Enabled = False
                Me.pnlHojoNameTenkiKbn.Enabled = False
                Me.pnlHojoMeisai.Enabled = False
            End If

            ' Raising isNoSet before SetData makes every handler in this region return at once
            ' while the screen is refilled.
            Me.isNoSet = True
            SetData()

            '拡張補助ボタンの使用設定
            SetEnabledKakuchoHojo(False)

            ' Marks the screen as changed, so saving or leaving can tell that the account settings
            ' were edited.
            Me.hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("補助使用区分のCheckedChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' 空白補助使用区分のCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    ''' </history>
    Private Sub optSpaceHojoShiyoKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optSpaceHojoShiyoKbn0.CheckedChanged

        Try
            If isNoSet Then
                Exit Sub
            End If

            '★空白補助を「使用しない」にする場合に、
            ' 画面チェックで中断された場合は「使用する」に戻す。
            If Me.optSpaceHojoShiyoKbn0.Checked Then
                If Me.IsScreenCheck(True) Then
                    isNoSet = True
                    '空白補助を「使用する」に戻す
                    Me.optSpaceHojoShiyoKbn1.Checked = True
                    isNoSet = False
                    Exit Sub
                End If
            End If

            ' The row stores True when the "use" button is checked. SetSpaceHojoRow then rebuilds
            ' the grid rows, which also changes DefaultMRows between 15 and MaxRowCount.
            Me.rowZaiKanjoKamokuData.SpaceHojoShiyoKbn = optSpaceHojoShiyoKbn1.Checked
            SetSpaceHojoRow()

            Me.hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("空白補助使用区分のCheckedChanged処理でエラーが発生しました。", ex)
        End Try


    End Sub

    ''' <summary>
    ''' 合計転記区分のCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2013/09/20</create>
    '''   <modify></modify>
    ''' </history>
    Private Sub optGokeiTenkiKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optGokeiTenkiKbn0.CheckedChanged

        Try
            If isNoSet Then
                Exit Sub
            End If

            ' Only button 0 is handled. Its CheckedChanged fires whenever the pair toggles, and
            ' the stored value is read from button 1.
            Me.rowZaiKanjoKamokuData.GokeiTenkiKbn = optGokeiTenkiKbn1.Checked
            Me.hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("合計転記区分のCheckedChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' 補助名摘要転記区分のCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2013/09/20</create>
    '''   <modify></modify>
    ''' </history>
    Private Sub optHojoNameTenkiKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optHojoNameTenkiKbn0.CheckedChanged, optHojoNameTenkiKbn1.CheckedChanged

        Try
            If isNoSet Then
                Exit Sub
            End If

            ' Both buttons are handled, so one click writes the same value twice; the result is
            ' identical either way.
            Me.rowZaiKanjoKamokuData.HojoNameTenkiKbn = optHojoNameTenkiKbn1.Checked
            Me.hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("補助名摘要転記区分のCheckedChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' 補助明細出力区分のCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    '''   <create>2013/09/20</create>
    '''   <modify></modify>
    ''' </history>
    Private Sub optHojoMeisaiOutput0_CheckedChanged(sender As Object, e As EventArgs) Handles optHojoMeisaiOutput1.CheckedChanged, optHojoMeisaiOutput0.CheckedChanged

        Try
            If isNoSet Then
                Exit Sub
            End If

            ' The same pattern applies: the row flag mirrors button 1, and both events of a toggle
            ' write that same value.
            Me.rowZaiKanjoKamokuData.HojoMeisaiOutputKbn = optHojoMeisaiOutput1.Checked
            Me.hasPageUpdate = True

        Catch ex As Exception
            ShowErrorMessage("補助明細出力区分のCheckedChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "拡張補助ボタン"

    ''' <summary>
    ''' 拡張補助ボタンのClick処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <create>2014/05/21　NARS2.WALNUT-1676</create>
    ''' <modify></modify>
    ''' </history>
    Private Sub btnKakuchoHojo_Click(sender As Object, e As EventArgs) Handles btnKakuchoHojo.Click

        Try

            ' The handler ignores clicks while the button is disabled, matching the enabling done
            ' by SetEnabledKakuchoHojo.
            If Not Me.btnKakuchoHojo.Enabled Then
                Exit Sub
            End If

            ' A screen check that objects cancels opening the dialog before any data is saved.
            If Me.IsScreenCheck(False) Then
                Exit Sub
            End If

            'Ｆ３ＤＢ更新の可否にかかわらずデータ保持可能な状態に設定
            Me.DataSave()

            ' The Using block disposes the dialog after the modal ShowDialog returns. The dialog
            ' gets this form's datasets and the selected report ID and account ID.
            Using mgForm As New frmZaiMsKakuchoHojoInput()
                ' 端数処理設定データの取得・設定
                mgForm.ZaiFukaInfoShiyo = Me.ZaiFukaInfoShiyo
                ' 帳票別科目設定情報の取得・設定
                mgForm.ZaiFukaInfoKamokuSettei = Me.ZaiFukaInfoKamokuSettei
                ' 拡張補助クラス（表示用データ）の取得・設定
                mgForm.ZaiKakuchoHojoKus = Me.ZaiKakuchoHojoKus
                ' 拡張勘定科目クラス（表示用データ）の取得・設定
                mgForm.ZaiKakuchoKanjoKus = Me.ZaiKakuchoKanjoKus

                mgForm.ZaiKanjoKamoku = Me.kanjoKamokuData
                mgForm.ZaiHojoKamoku = Me.hojoKamokuData
                mgForm.ZaiKbnNameInfo = Me.kbnNameInfoData

                ' The selected report item's value is converted through NullReplace.NInt before it
                ' is passed as the report ID.
                mgForm.SelectedChohyoID = NullReplace.NInt(Me.cboKakuchoHojo.SelectedItem.Value)

                mgForm.SelectedKamokuNaibuID = Me.uclKamokuCode.GetKamokuNaibuID


                'フォームの表示
                FormController.Instance.ShowDialog(mgForm, Me, Nothing)

            End Using

        Catch ex As Exception
            ShowErrorMessage("拡張補助ボタンのClick処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "カーソル移動設定"

    ''' <summary>
    ''' カーソル移動設定のCheckedChanged処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>
    ''' <create>2014/04/07　NARS-1073</create>
    ''' </history>
    Private Sub optCursorIdoSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged

        Try
            ' Button 1 makes Enter move down the grid; any other state, including the default set
            ' in Load, moves right.
            If Me.optCursorIdoSettei1.Checked Then
                Me.dgdHojoKamoku.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Below
            Else
                Me.dgdHojoKamoku.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Right
            End If

        Catch ex As Exception
            ShowErrorMessage("カーソル移動設定のCheckedChanged処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "シート"

    ''' <summary>
    ''' 補助科目シートのCellNotify処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <create>2014/06/18　NARS-693 NARS-1366 </create>
    ''' </history>
    Private Sub dgdHojoKamoku_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdHojoKamoku.CellNotify

        Try
            Select Case e.Name
                ' Only this one notify event is acted on. The active cell's value is copied into
                ' the cell at the notified position, so the committed value overwrites the one
                ' held temporarily.
                Case CType(9, GrapeCity.Win.ElTabelle.CellNotifyEvents)
                    'NARS-693 20140619 セル確定時に仮保管していた値を上書き保存
                    Me.dgdHojoKamoku(e.Position).Value = Me.dgdHojoKamoku.ActiveCell.Value
            End Select

        Catch ex As Exception
            ShowErrorMessage("補助科目シートのCellNotify処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 補助科目シートのKeyPress処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <create>2015/04/07　WALNUT-1221 </create>
    ''' </history>
    Private Sub dgdHojoKamoku_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdHojoKamoku.KeyPress

        Try
            ' This applies only on the grid's last row, in column 4, while the confirm button has
            ' focus and the default cursor setting is chosen. It redirects focus back into the
            ' grid instead of leaving it.
            If Me.dgdHojoKamoku.ActivePosition.MRow = Me.dgdHojoKamoku.MaxMRows - 1 Then
                '最終行の場合
                If Me.dgdHojoKamoku.ActivePosition.Column = 4 Then
                    '補助科目セルの場合
                    If Me.btnBaseAffirmation.Focused Then
                        'フォーカスがボタンにある場合
                        If Me.optCursorIdoSettei0.Checked Then
                            'カーソル移動設定がデフォルトの場合、
                            For i As Integer = 5 To 8
                                'SFPセルがある場合にセルフォーカス
                                If Me.dgdHojoKamoku(Me.dgdHojoKamoku.ActivePosition.MRow, i, 0).Enabled Then
                                    Me.dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdHojoKamoku.ActivePosition.MRow, i, 0)
                                    Me.dgdHojoKamoku.Focus()
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("補助科目シートのKeyPress処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

End Class
