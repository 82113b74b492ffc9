' Edits the shared-import mapping rows whose KamokuType is "0" in the dgdMapping grid, filtered by
' service type, data class and the payment picked in cboPayments. When DataHolder carries
' parameters, Load calls SetExclusion, fetches mapping and reference data through
' ZaiFtSharedImportBusinessLogicGW and keeps a copy in m_MappingDataOrigin; otherwise only the
' fields are set up and the payment combo stays disabled. Grid edits go into m_MappingData;
' IsValid checks the grid rows, and DataSave drops empty rows, renumbers PreferenceOrder and sends
' the table back through the gateway. ShowAiteKamokuMapping opens frmZaiFtSharedMappingAiteKamoku
' on a copy of the data and merges its table back on OK. FormClosing compares m_MappingData with
' the origin copy and offers to save, and FormClosed calls ReleaseExclusion only when master data
' was loaded.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

''' <summary>
''' Specializes frmZaiFtSharedMappingBase by fixing KamokuType to "0" and supplying this form's grid
''' display, validation, row insertion and save logic. The three fields below hold the Renban the
''' caller asked to highlight, the payment selection to restore when a change is rejected, and the
''' counterpart data to pre-register when the counterpart form is opened.
''' </summary>
Public Class frmZaiFtSharedMappingJiKamoku
    Inherits frmZaiFtSharedMappingBase


    ''' <summary>
    ''' -1 means no particular row was requested. SetRegistMRowIndex and SetMappingView search the
    ''' view for this Renban only when it is not -1 and master data was not loaded at Load.
    ''' </summary>
    Private _JiKamokuRenban As Integer = -1
    ''' <summary>
    ''' Holds cboPayments.SelectedIndex as it was when the combo got focus. cboPayments_Leave writes
    ''' it back when IsValid rejects the rows shown under the old payment.
    ''' </summary>
    Private paymantSelectBackup As Integer = -1
    ''' <summary>
    ''' Stays Nothing unless a caller sets RegistAiteKamoku. When set, ShowAiteKamokuMapping builds
    ''' a counterpart mapping row from it for the highlighted Renban, and CheckAiteKamokuRegist asks
    ''' for confirmation before a save that would leave it unregistered.
    ''' </summary>
    Private _RegistAiteKamoku As AiteKamokuData

#Region " フォーム初期化 "

    '===============================================================================
    ' 機能 : コンストラクタ
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で、初期化を追加します。
    End Sub
#Region "フォームコントロール"
    '===============================================================================
    ' 自科目連番プロパティ
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Public Property JiKamokuRenban() As Integer
        Get
            Return _JiKamokuRenban
        End Get
        Set(ByVal value As Integer)
            _JiKamokuRenban = value
            ' The value is mirrored into the base-class TargetRenban. CheckAiteKamokuRegist tests
            ' TargetRenban against -1, so setting the Renban through this property is what turns
            ' that confirmation on.
            TargetRenban = value
        End Set
    End Property
    ''' <summary>
    ''' Plain holder with no side effects. Only ShowAiteKamokuMapping and CheckAiteKamokuRegist read
    ''' it, and both treat Nothing as "no counterpart to register".
    ''' </summary>
    Public Property RegistAiteKamoku As frmZaiFtSharedMappingJiKamoku.AiteKamokuData
        Get
            Return _RegistAiteKamoku
        End Get
        Set(value As frmZaiFtSharedMappingJiKamoku.AiteKamokuData)
            _RegistAiteKamoku = value
        End Set
    End Property
#End Region

    '===============================================================================
    ' ロードイベントプロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : sender As Object, e As EventArgs - イベント発生元、イベント引数
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub frmZaiFtSharedMappingJiKamoku_Load(sender As Object, _
                                                   e As EventArgs) _
                                               Handles MyBase.Load
        ' The whole load runs in one Try. Any exception shows a message and then minimizes, hides
        ' and closes the form, so a half-initialized grid is never left open.
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then Exit Sub

            'マスタデータ取得時のパラメタ取得
            Dim setData As GeneralDataHolder = CType(Me.DataHolder, GeneralDataHolder)
            ' Master mode needs at least one value in GeneralData: item 0 is parsed as the service
            ' type and item 1, if present, as the data class. An empty or missing holder selects
            ' field-only mode, in which no lock is taken and no mapping data is fetched here.
            If setData IsNot Nothing AndAlso setData.GeneralData.Count <> 0 Then
                isMasterDataLoad = True
                ' isMasterDataLoad is set before SetExclusion is tried. When SetExclusion returns
                ' False the form closes before isLoaded is set, so FormClosing skips its change
                ' check for this case.
                If SetExclusion() = False Then
                    '排他開始ロック失敗
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    Me.CloseMe()
                    Exit Sub
                End If
                ' NStr turns the raw holder value into a string and FromString maps it to the
                ' ServiceType constant. The .Value of that constant then keys the gateway call,
                ' the row filters and new rows.
                ServiceType = ZaiFwConst.StringConstBaseType(Of ZaiFwConst.SharedImport.ServiceType).FromString(NullReplace.NStr(setData.GeneralData.Item(0)))
                ' With only one parameter, DataClass is not assigned here and keeps the value it
                ' already had.
                If 1 < setData.GeneralData.Count Then
                    DataClass = ZaiFwConst.StringConstBaseType(Of ZaiFwConst.SharedImport.DataClass).FromString(NullReplace.NStr(setData.GeneralData.Item(1)))
                End If
            Else
                'マスタデータがない時はフィールドだけ取得
                isMasterDataLoad = False
            End If

            ' These two column keys are the same ones SetMappingView hands to SetSheetFocus.
            ' TradeName is used when a registered row is highlighted, and KamokuCode for row 0
            ' otherwise.
            FocusKeyMostLeft = "TradeName"
            FocusKeyMostLeftTopRow = "KamokuCode"

            ' Only master mode pulls data from the gateway. In field-only mode m_MappingData and
            ' the reference tables must already have been assigned before Load, because the steps
            ' after this block use them.
            If isMasterDataLoad = True Then
                'マッピングデータの取得
                Dim zaiSharedImportMappingData As ZaiFtSharedImportMappingData = New ZaiFtSharedImportBusinessLogicGW().GetSharedImportMappingData(Me.UserContext, ServiceType.Value)

                'データセットに取得したデータをコピー
                m_MappingData = zaiSharedImportMappingData.MappingData
                ' The reference tables are stored as returned so that ShowAiteKamokuMapping can
                ' pass the same objects to the counterpart form.
                KomonsakiData = zaiSharedImportMappingData.KomonsakiData
                KomonsakiEarlyShohizeiData = zaiSharedImportMappingData.KomonsakiEarlyShohizeiData
                BasicInfoData = zaiSharedImportMappingData.BasicInfoData
                ZeiritsuData = zaiSharedImportMappingData.ZeiritsuData
                InputKbnNameData = zaiSharedImportMappingData.InputKbnNameData
                InvoiceTokureiData = zaiSharedImportMappingData.InvoiceTokureiData
                FintechYosoConvertReceiptData = zaiSharedImportMappingData.FintechYosoConvertReceiptData

                uclBaseFunction.SF12KeyText = "全終了"
                uclBaseFunction.SF12Enabled = True

                '差分確認用のデータセットをコピー
                m_MappingDataOrigin = CType(m_MappingData.Copy, ZaiSharedImportMappingData)
            Else
                uclBaseFunction.SF12KeyText = ""
                uclBaseFunction.SF12Enabled = False
            End If

            '共通処理への移行
            FromLoadProc()

            'データ設定
            InitData()

            'マッピングビューの設定
            m_mappingView = m_MappingData.M_ZaiSharedImportMapping.DefaultView

            'シート初期化（スペース対策）
            Me.dgdMapping.Controller.ClearData()

            ' Must run after InitData and after m_mappingView is assigned. SetMappingView exits at
            ' once while the view is Nothing, and its filter reads the payment that InitData has
            ' just selected in cboPayments.
            SetMappingView()

            ' フィルター設定
            SetFilter()

            '画面ロード完了
            isLoaded = True
        Catch ex As Exception
            ' After the error message the form closes. isLoaded is never set on this path, so
            ' FormClosing returns without prompting.
            UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        End Try
    End Sub
    '===============================================================================
    ' 画面クローズ処理
    '-------------------------------------------------------------------------------
    ' パラメータ : sender As Object, e As FormClosingEventArgs - イベント発生元、イベント引数
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub frmZaiFtSharedMappingJiKamoku_FormClosing(sender As Object, _
                                                          e As FormClosingEventArgs) _
                                                      Handles MyBase.FormClosing

        ' Exceptions here, including one rethrown by DataSave, are reported by the outer Catch.
        ' Once e.Cancel has been set the form stays open.
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then Exit Sub

            ' Nothing was loaded to compare when Load failed or the lock was refused, so closing
            ' proceeds with no save prompt.
            If isLoaded = False Then
                Exit Sub
            End If

            'シートにフォーカスがあった場合、編集内容の保存
            If Me.ActiveControl Is dgdMapping Then
                ' Leaving the cell pushes a pending edit into m_MappingData. Without it the
                ' comparison below would miss the last typed value.
                dgdMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeaveCell)
            End If

            ' countIndex counts the current rows of this data class, leaving out empty "0"-kind
            ' rows with a nonzero Renban because DataSave deletes those. After the loop it is
            ' compared with the number of origin rows of the same data class.
            Dim countIndex As Integer
            Dim isChange As Boolean = False
            countIndex = 0

            'チェック対象をそのデータ区分に絞る
            For Each newRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In _
                m_MappingData.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                 x.DataClass = DataClass.Value)

                '名寄せ前のデータを取得
                Dim oldRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = m_MappingDataOrigin.M_ZaiSharedImportMapping.FindByJimushoIDNaibuIDServiceTypeKamokuTypeDataClassPaymentRenbanAiteRenban( _
                                                                                            newRow.JimushoID, _
                                                                                            newRow.NaibuID, _
                                                                                            newRow.ServiceType, _
                                                                                            newRow.KamokuType, _
                                                                                            newRow.DataClass, _
                                                                                            newRow.Payment, _
                                                                                            newRow.Renban, _
                                                                                            newRow.AiteRenban)

                ' A row absent from the origin copy counts as empty on the old side. This lets a
                ' brand-new row that is still blank pass through as unchanged.
                Dim isNewEmpty As Boolean = IsEmptyRow(newRow)
                Dim isOldEmpty As Boolean = If(oldRow Is Nothing _
                                                    OrElse IsEmptyRow(oldRow) = True, True, False)

                ' A Renban 0 row is the placeholder entry row that SetMappingView adds when
                ' missing. If the origin copy has no such row, the data has changed even when the
                ' row is blank.
                If newRow.Renban = 0 AndAlso oldRow Is Nothing Then
                    'データに追加された行である場合
                    isChange = True
                    Exit For
                End If

                'データの変更が空欄入力であるか
                If Not isNewEmpty OrElse Not isOldEmpty Then

                    ' Inside this block at least one side is non-empty. If oldRow is Nothing then
                    ' isOldEmpty is True, so isNewEmpty must be False and the first test
                    ' short-circuits the OrElse. This is why oldRow is never Nothing in any
                    ' comparison that follows.
                    If isNewEmpty <> isOldEmpty OrElse newRow.PreferenceOrder <> oldRow.PreferenceOrder Then
                        'データ有無もしくは優先順が異なっている場合
                        isChange = True
                        Exit For
                    End If

                    ' The short name and its condition only matter for this form's own kind on
                    ' real rows. Renban 0 rows display RenbanZeroText instead of a stored name, so
                    ' they are skipped.
                    If newRow.KamokuType = KamokuType AndAlso newRow.Renban <> 0 Then
                        If newRow.TradeName <> oldRow.TradeName OrElse ConditionsCheckValue(newRow.TradeNameConditions) <> ConditionsCheckValue(oldRow.TradeNameConditions) Then
                            '簡潔名称に差異があるかどうか
                            isChange = True
                            Exit For
                        End If
                    End If

                    ' Rows of any other kind (the counterpart rows) are compared on Tekiyo and its
                    ' condition instead of the short name.
                    If newRow.KamokuType <> KamokuType Then
                        If newRow.Tekiyo <> oldRow.Tekiyo OrElse ConditionsCheckValue(newRow.TekiyoConditions) <> ConditionsCheckValue(oldRow.TekiyoConditions) Then
                            '摘要に差異があるかどうか
                            isChange = True
                            Exit For
                        End If
                    End If

                    ' Contents are compared on own rows with a Renban and on counterpart rows with
                    ' an AiteRenban. When the text is equal, a changed contents condition or a
                    ' changed KingakuConditions still counts as a change.
                    If (newRow.KamokuType = KamokuType AndAlso newRow.Renban <> 0) OrElse _
                       (newRow.KamokuType <> KamokuType AndAlso newRow.AiteRenban <> 0) Then
                        '内容に差異があるかどうか
                        If newRow.Contents = oldRow.Contents Then
                            ' ConditionsCheckValue is applied to both sides, so only its results
                            ' are compared, not the raw condition strings.
                            If ConditionsCheckValue(newRow.ContentsConditions) <> ConditionsCheckValue(oldRow.ContentsConditions) Then
                                isChange = True
                                Exit For
                            End If
                            If Not newRow.KingakuConditions = oldRow.KingakuConditions Then
                                isChange = True
                                Exit For
                            End If
                        Else
                            isChange = True
                            Exit For
                        End If
                    End If

                    ' Any difference in the account, subaccount or department internal ID marks
                    ' the data as changed, whatever the row kind.
                    If newRow.KamokuNaibuID <> oldRow.KamokuNaibuID OrElse _
                       newRow.HojoNaibuID <> oldRow.HojoNaibuID OrElse _
                       newRow.BumonNaibuID <> oldRow.BumonNaibuID Then
                        '科目補助部門どれかに差異がある場合
                        isChange = True
                        Exit For
                    End If
                    ' Tax fields are compared only when IsShohizeiEnable is on. A different
                    ' InputKbn counts as a change by itself; when it is equal, rate, taxation,
                    ' billing and special-case fields are each checked.
                    If IsShohizeiEnable = True Then

                        If newRow.InputKbn = oldRow.InputKbn Then
                            If newRow.ZeiritsuKbn <> oldRow.ZeiritsuKbn Then
                                isChange = True
                                Exit For
                            End If
                            If newRow.KazeiKbn <> oldRow.KazeiKbn Then
                                isChange = True
                                Exit For
                            End If
                            If newRow.SeikyuKbn <> oldRow.SeikyuKbn Then
                                isChange = True
                                Exit For
                            End If
                            If newRow.TokureiName <> oldRow.TokureiName Then
                                isChange = True
                                Exit For
                            End If
                        Else
                            isChange = True
                            Exit For
                        End If

                    End If
                    ' Counterpart names apply only to rows with a nonzero AiteRenban. A different
                    ' AiteKamokuName is a change outright, and otherwise the name conditions and
                    ' the subaccount name are compared.
                    If newRow.AiteRenban <> 0 Then
                        If newRow.AiteKamokuName = oldRow.AiteKamokuName Then
                            If ConditionsCheckValue(newRow.AiteKamokuNameConditions) <> ConditionsCheckValue(oldRow.AiteKamokuNameConditions) Then
                                '相手科目に差異があるか
                                isChange = True
                                Exit For
                            End If
                            If newRow.AiteHojoName <> oldRow.AiteHojoName Then
                                isChange = True
                                Exit For
                            End If
                            If ConditionsCheckValue(newRow.AiteHojoNameConditions) <> ConditionsCheckValue(oldRow.AiteHojoNameConditions) Then
                                isChange = True
                                Exit For
                            End If
                        Else
                            isChange = True
                            Exit For
                        End If
                    End If
                End If

                ' Own-kind rows with a Renban that have become empty are not counted. DataSave
                ' will drop them, so they must not balance an origin row. Example: origin has 4
                ' rows for the data class and the current table has 4 with one blanked; countIndex
                ' ends at 3 and the count check marks a change.
                If newRow.KamokuType = KamokuType AndAlso isNewEmpty AndAlso newRow.Renban <> 0 Then
                    Continue For
                End If

                ' Every row that reaches this line counts, including counterpart rows and the
                ' Renban 0 row. A row missing from m_MappingData but present in the origin
                ' therefore shows up only through this count.
                countIndex += 1

            Next

            '変更がなくても、名寄せされかけてるやつの差異をチェック
            If countIndex <> m_MappingDataOrigin.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                                    x.DataClass = DataClass.Value).Count Then
                '差異があった場合
                isChange = True
            End If

            ' The count test above can set isChange even when the loop found nothing. Yes runs the
            ' same steps as the confirm button (counterpart check, IsValid, DataSave) and cancels
            ' the close if any of them stops.
            If isChange = True Then
                ' The message is looked up by its ID; the empty strings fill its parameter slots.
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ClosingPreservationCheck", "", "", "", "", "", "")
                If result = Windows.Forms.DialogResult.Yes Then
                    '相手科目登録確認処理
                    If CheckAiteKamokuRegist() = True Then
                        e.Cancel = True
                        Exit Sub
                    End If

                    '入力内容チェック
                    If Not IsValid() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    '保存処理
                    Try
                        ' DataSave sends the data through the gateway. If it throws, the close is
                        ' cancelled first and the exception is rethrown so the outer Catch shows
                        ' it.
                        DataSave()
                    Catch
                        e.Cancel = True
                        Throw
                    End Try
                ElseIf result = Windows.Forms.DialogResult.No Then
                Else
                    ' Any answer other than Yes or No keeps the form open with its edits.
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            '処理異常
            UIUtil.ShowErrorMessage("画面終了中の処理で例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiFtSharedMappingJiKamoku_FormClosed(sender As Object, _
                                                         e As FormClosedEventArgs) _
                                                     Handles MyBase.FormClosed
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then Exit Sub

            ' Only master mode called SetExclusion, so only master mode calls ReleaseExclusion.
            ' This runs whether the form closed after a save, a refusal or a failed load.
            If isMasterDataLoad = True Then
                '排他有りの場合はロック解除
                ReleaseExclusion()
            End If

        Catch ex As Exception
            '処理異常
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    '===============================================================================
    ' 機能 : 画面破棄プロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : sender As Object, e As EventArgs -  イベント発生元、イベント引数
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub frmZaiFtSharedMappingJiKamoku_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        ' Disposal errors are swallowed so teardown always finishes.
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then Exit Sub

            'データセット破棄
            DataDispose(isMasterDataLoad)

            'FintechYosoConvertReceiptDataの破棄
            If isMasterDataLoad = True AndAlso Not FintechYosoConvertReceiptData Is Nothing Then
                ' The receipt conversion data is disposed only in master mode, when Load assigned
                ' it from the gateway result. In field-only mode only the reference is cleared.
                FintechYosoConvertReceiptData.Dispose()
            End If
            FintechYosoConvertReceiptData = Nothing
        Catch ex As Exception
            'エラーでも終了するため、処理はなし。
        End Try
    End Sub

#End Region

#Region " 簡単メモコンボ検索機能 "

    ''' <summary>
    ''' The index is recorded on Enter so that Leave can undo a change that validation rejects.
    ''' </summary>
    Private Sub cboPayments_Enter(sender As Object, e As EventArgs) Handles cboPayments.Enter
        Try
            ' バックアップ
            paymantSelectBackup = cboPayments.SelectedIndex
        Catch ex As Exception
            UIUtil.ShowErrorMessage("区分選択のフォーカス取得時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switching payment rebuilds the whole grid for the new filter. The rows under the old payment
    ''' are validated first, so invalid input cannot be hidden by the switch.
    ''' </summary>
    Private Sub cboPayments_Leave(sender As Object, e As EventArgs) Handles cboPayments.Leave
        Try
            ' Modified is cleared at the end of this block on both the accept and the reject path.
            ' Leaving again without a new choice therefore does nothing.
            If cboPayments.Modified Then
                Dim reDisplayFlg As Boolean = True

                ' IsValid still walks the grid built for the old payment, because the view is not
                ' refiltered until SetMappingView at the end.
                If Not IsValid() Then
                    ' 逆戻し
                    cboPayments.SelectedIndex = paymantSelectBackup
                    reDisplayFlg = False
                End If

                If reDisplayFlg Then
                    ' フォーカスオフ前提のため行自動追加を行う
                    dgdMapping(0, FocusKeyTemporary).CanActivate = True
                    SetSheetFocus(0, FocusKeyTemporary)

                    ' フィルター表示をクリア
                    dgdMapping.ColumnHeaders(0, 1).DropDown = Nothing
                    dgdMapping.Refresh()

                    ' 行を一旦クリア
                    dgdMapping.MaxMRows = 0
                    dgdMapping.Refresh()
                    dgdMapping.MaxMRows = 1

                    dgdMapping(0, FocusKeyTemporary).CanActivate = True
                    SetSheetFocus(0, FocusKeyTemporary)

                    ' フィルタ再設定
                    SetFilter()
                    ' The new dropdown starts unfiltered, so the IsFilter flag is reset to match
                    ' it.
                    IsFilter = False
                    dgdMapping.Refresh()

                    ' GetFilterText reads the new SelectedItem here. Its Payment clause therefore
                    ' switches the view to the rows of the chosen payment.
                    SetMappingView()
                End If
                cboPayments.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("区分選択からフォーカスが外れる時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " マッピングイベント "
    ''' <summary>
    ''' Widths are recomputed on every resize so the two name columns share the extra width.
    ''' </summary>
    Private Sub dgdMapping_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdMapping.Resize
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then
                Exit Sub
            End If

            ResizeMapping()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのサイズ変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub
    '===============================================================================
    ' シートのセル編集中イベントプロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : sender As Object, e As CellNotifyEventArgs - イベント発生元、イベント引数
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub dgdMapping_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdMapping.CellNotify
        ' Only a button editor in the active cell opens the counterpart form. Other cell
        ' notifications pass through with no effect.
        Try
            'デザイナだったら抜ける
            If Me.DesignMode = True Then Exit Sub

            If TypeOf Me.dgdMapping.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.ButtonEditor Then
                ' ShowAiteKamokuMapping itself refuses empty rows and the Seikyu_Overpayment
                ' payment.
                ShowAiteKamokuMapping()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セル編集中の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " フォームファンクションコントロールイベント "

    '===============================================================================
    ' 機能 : F5キーのファンクションキーコントロールイベントプロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : なし
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : Click処理
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        ' The same flow as the cell button, reached by the F5 key.
        Try
            'デザイナーなら抜ける
            If Me.DesignMode Then Exit Sub

            ' A blank F5 caption is treated as the key being unavailable.
            If Me.uclBaseFunction.F5KeyText = "" Then
                Exit Sub
            End If

            ' A zero height on the first sub-row marks a row hidden by the header filter. Keys are
            ' ignored there so a hidden row is never acted on.
            If Me.dgdMapping.MRows(Me.dgdMapping.ActiveMRowIndex).GetRowHeight(0) = 0 Then
                Exit Sub
            End If

            'アクティブセルを抜けて、値をデータセットに格納する
            dgdMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeaveCell)
            Dim activePos As GrapeCity.Win.ElTabelle.MPosition = dgdMapping.ActivePosition
            dgdMapping(activePos.MRow, FocusKeyTemporary).CanActivate = True
            dgdMapping.ActiveCellKey = FocusKeyTemporary
            dgdMapping.ActivePosition = activePos
            dgdMapping(activePos.MRow, FocusKeyTemporary).CanActivate = False

            ShowAiteKamokuMapping()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5キー押下時の処理で例外が発生しました。", ex)
        End Try

    End Sub
    '===============================================================================
    ' 機能 : SF9キーのファンクションキーコントロールイベントプロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : なし
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : Click処理
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        ' Duplicates the active row group below the active row after confirmation. Row 0 is the
        ' entry row, and it may be duplicated only for PassBookReceipt.
        Try
            'デザイナなら戻る
            If Me.DesignMode Then Exit Sub

            If Me.dgdMapping.ActiveMRowIndex = 0 AndAlso _
                Not (ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt) Then
                Exit Sub
            End If

            ' Hidden rows (height 0) are ignored, as with F5.
            If Me.dgdMapping.MRows(Me.dgdMapping.ActiveMRowIndex).GetRowHeight(0) = 0 Then
                Exit Sub
            End If

            Dim activePos As GrapeCity.Win.ElTabelle.MPosition = dgdMapping.ActivePosition
            ' EnterBefore finishes the current edit before the dialog. On any answer but Yes the
            ' saved position is restored.
            dgdMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterBefore)

            If Not UIUtil.ShowMessage(Me.UserContext, "Zai_Con_MappingDuplication", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                dgdMapping.ActivePosition = activePos
                Exit Sub
            End If

            ' 再描画停止
            dgdMapping.Redraw = False

            ' フォーカスを一度MapのKeyに戻す
            dgdMapping.ActiveCellKey = "AiteKamokuMapping"
            ' The active cell is moved to the AiteKamokuMapping column first, and GetViewRow(-1)
            ' then reads the active row. On row 0 the copy gets order 1 and is rendered from row
            ' 1.
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(-1)
            ' preferenceOrder is captured before the loop below shifts the rows. Example: orders
            ' 1,2,3 with the active row at index 1. The loop turns 2 and 3 into 3 and 4, and the
            ' copy receives the captured 2.
            Dim preferenceOrder As Integer = If(activePos.MRow = 0, 1, row.PreferenceOrder)
            Dim activeRowNumber As Integer = If(activePos.MRow = 0, 1, activePos.MRow)

            ' 開いている行より下のデータのpreferenceOrderに１追加
            For mapIndex As Integer = m_mappingView.Count - 1 To activeRowNumber Step -1
                ' The loop runs backward from the last view row down to activeRowNumber, adding 1
                ' to each PreferenceOrder. Stepping backward keeps the sorted view's indexes
                ' stable while the values grow.
                Dim mapRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow _
                    = GetViewRow(mapIndex)
                mapRow.PreferenceOrder = mapRow.PreferenceOrder + 1
            Next

            '追加可能なRenbanを取得
            Dim renban As Integer = m_MappingData.M_ZaiSharedImportMapping _
                                    .Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                               x.KamokuType = row.KamokuType _
                                               AndAlso x.DataClass = row.DataClass _
                                               AndAlso x.Payment = row.Payment) _
                                    .Select(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) x.Renban) _
                                    .DefaultIfEmpty(0).Max + 1

            ' Every row sharing the active row's service type, data class, payment and Renban is
            ' copied, including counterpart rows tied to that Renban. ToList fixes the set before
            ' new rows are added. The new Renban is one above the largest for the active row's
            ' kind, data class and payment; existing 0,1,2 give 3.
            For Each dupRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In _
                m_MappingData.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                 x.ServiceType = row.ServiceType _
                                                                 AndAlso x.DataClass = row.DataClass _
                                                                 AndAlso x.Payment = row.Payment _
                                                                 AndAlso x.Renban = row.Renban).ToList
                Dim newRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow _
                    = m_MappingData.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow
                ' ItemArray copies every column of the source row. Only Renban and, for this
                ' form's kind, PreferenceOrder are then overwritten, so the other copied columns
                ' keep their source values.
                newRow.ItemArray = CType(dupRow, System.Data.DataRow).ItemArray
                newRow.Renban = renban
                If newRow.KamokuType = KamokuType Then
                    newRow.PreferenceOrder = preferenceOrder
                End If
                m_MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(newRow)
                ' AcceptChanges runs after each add, so the new rows sit in the table as unchanged
                ' rows.
                m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()
            Next

            'データ行の追加
            dgdMapping.InsertMRow(activePos.MRow + 1, False)

            ' データセットを現在のピボットビューの状態で再表示
            dgdMapping.Redraw = False
            'maxMappingRowを更新
            SetRegistMRowIndex()

            ' Every grid row from the active one to the end of the view is rewritten, because the
            ' inserted copy shifted the rows below it.
            For i As Integer = activePos.MRow To m_mappingView.Count - 1
                SetMRowValue(i, True)
            Next

            ' Focus lands on row 1 when the duplicate came from row 0, because row 0 stays the
            ' entry row.
            dgdMapping.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(If(activePos.MRow = 0, 1, activePos.MRow), 0, 0)
            'アクティブセルの移動
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9キー押下時の処理で例外が発生しました。", ex)
        Finally
            ' Finally turns redraw back on for every exit, including the early return after a
            ' declined confirmation.
            dgdMapping.Redraw = True
        End Try
    End Sub
#End Region

#Region " フォームボタンイベント "
    '===============================================================================
    ' 確定ボタンクリックイベントプロシージャ
    '-------------------------------------------------------------------------------
    ' パラメータ : sender As Object, e As EventArgs - イベント発生元、イベント引数
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : Click処理
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        ' The order matters: commit the cell, validate the grid, confirm the counterpart, then
        ' save. A False from IsValid or a True from CheckAiteKamokuRegist stops before anything is
        ' sent.
        Try
            'シートにフォーカスがあった場合、編集内容の保存
            If Me.ActiveControl Is dgdMapping Then
                dgdMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeaveCell)
            End If

            '入力内容チェック
            If Not IsValid() Then
                Exit Sub
            End If

            '相手科目登録確認処理
            If CheckAiteKamokuRegist() = True Then
                Exit Sub
            End If

            '保存処理
            DataSave()

            ' DataSave has already refreshed m_MappingDataOrigin, so the FormClosing comparison
            ' that Close triggers normally finds no difference and shows no prompt.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理で例外が発生しました", ex)
        End Try
    End Sub
#End Region


#Region " コントローラ関数（データ取得・書き込み系） "

    ''' <summary>
    ''' 科目区分を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Overrides ReadOnly Property KamokuType() As String
        Get
            ' Rows with KamokuType "0" are the ones this form shows and edits. Filters, the
            ' empty-row test and the PreferenceOrder renumbering all compare against this value,
            ' while DataSave and ShowAiteKamokuMapping create rows with "1".
            Return "0"
        End Get
    End Property

    ''' <summary>
    ''' 追加するマッピング行データ取得
    ''' </summary>
    ''' <param name="orderNumber">優先順（デフォルト：最大値加算／０：追加行／-1：最大値加算）</param>
    ''' <returns>結果(追加データ)</returns>
    ''' <remarks></remarks>
    Public Overrides Function GetNewMappingRow(Optional ByVal orderNumber As Integer = -1, Optional ByVal pramPayment As String = "") As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
        ' The row is created but not added to the table; callers add it. JimushoID and NaibuID
        ' come from the user context, and service type and data class come from the form.
        Dim retRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = m_MappingData.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow
        retRow.JimushoID = Me.UserContext.JimushoID
        retRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        retRow.ServiceType = ServiceType.Value
        retRow.KamokuType = KamokuType
        retRow.DataClass = DataClass.Value

        ' Payment is taken from the argument, else from the visible combo's selection, else a
        ' single space. The space matches the "Payment = ' '" clause GetFilterText uses when the
        ' combo is hidden.
        If Not pramPayment = "" Then
            retRow.Payment = pramPayment
        ElseIf cboPayments.Visible AndAlso cboPayments.SelectedItem IsNot Nothing Then
            retRow.Payment = cboPayments.SelectedItem.Value.ToString
        Else
            retRow.Payment = Space(1)
        End If

        ' orderNumber 0 makes the Renban 0 entry row with PreferenceOrder 0. Any other value takes
        ' the largest Renban of the same kind, data class and payment plus one; existing Renbans
        ' 0,1,4 give 5, and an empty group gives 1.
        If orderNumber = 0 Then
            retRow.Renban = 0
        Else
            retRow.Renban = m_MappingData.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                             x.KamokuType = retRow.KamokuType _
                                                                             AndAlso x.DataClass = retRow.DataClass _
                                                                             AndAlso x.Payment = retRow.Payment) _
                                                                             .Select(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) x.Renban) _
                                                                             .DefaultIfEmpty(0).Max + 1
        End If
        retRow.AiteRenban = 0
        ' -1 appends: PreferenceOrder becomes the group maximum plus one. Any other orderNumber is
        ' used as given, which is how AddNewRow inserts into the gap it just opened.
        If orderNumber = -1 Then
            retRow.PreferenceOrder = m_MappingData.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                             x.KamokuType = retRow.KamokuType _
                                                                             AndAlso x.DataClass = retRow.DataClass _
                                                                             AndAlso x.Payment = retRow.Payment) _
                                                                             .Select(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) x.PreferenceOrder) _
                                                                             .DefaultIfEmpty(0).Max + 1
        Else
            retRow.PreferenceOrder = orderNumber
        End If
        ' New rows start with both flags off, contents and Tekiyo conditions "0" and
        ' KingakuConditions 0. IsEmptyRow expects these values for a row nobody has filled in.
        retRow.IsAutoRegist = False
        retRow.IsPointPay = False
        retRow.ContentsConditions = "0"
        retRow.KingakuConditions = 0
        retRow.TekiyoConditions = "0"


        Return retRow
    End Function
    Friend Sub InitData()
        ' Each service type and data class pair gets its own payment list and label. The
        ' AccountingBook pair instead retitles and merges grid headers, disables one template cell
        ' and hides the payment panel. Any other pair hides the panel and empties the combo, so
        ' filters and new rows fall back to a single-space Payment.
        If (ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage OrElse
            ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt) AndAlso
            DataClass = ZaiFwConst.SharedImport.DataClass.Receipt Then
            pnlCategory.Visible = True
            cboPayments.Items.Clear()
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "現金", "", ZaiFwConst.SharedImport.Payment.Cash.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "クレジット", "", ZaiFwConst.SharedImport.Payment.Credit.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "チャージ式決済", "", ZaiFwConst.SharedImport.Payment.ChargePayment.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "デビットカード", "", ZaiFwConst.SharedImport.Payment.DebitCard.Value))
            lblPayments.Text = "支払方法"
        ElseIf (ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartStorage OrElse
            ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt) AndAlso
            DataClass = ZaiFwConst.SharedImport.DataClass.Passbook Then
            pnlCategory.Visible = True
            cboPayments.Items.Clear()
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "入金", "", ZaiFwConst.SharedImport.Payment.PassBook_Deposit.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "出金", "", ZaiFwConst.SharedImport.Payment.PassBook_Withdrawals.Value))
            lblPayments.Text = "入出金区分"
        ElseIf ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso _
            DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
            ' The template is read, changed and assigned back, so the header captions and the
            ' merge apply to every row the grid builds from it.
            Dim template As GrapeCity.Win.ElTabelle.Template = Me.dgdMapping.Template
            template.ColumnHeaders(0, 1).Caption = "帳簿科目名称・条件"
            template.ColumnHeaders.Merge(New GrapeCity.Win.ElTabelle.TRange(1, 1, 1, 2))
            template.ColumnHeaders(1, 1).Caption = "帳簿補助科目名称・条件"
            template.Cells(1, 3).Enabled = False
            Me.dgdMapping.Template = template
            Me.pnlCategory.Visible = False
            Me.cboPayments.Items.Clear()
        ElseIf ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri AndAlso
            DataClass = ZaiFwConst.SharedImport.DataClass.Receivable Then
            'マッピングコンボ設定
            pnlCategory.Visible = True
            cboPayments.Items.Clear()
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "売掛計上", "", ZaiFwConst.SharedImport.Payment.Seikyu_Receivable.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "源泉徴収税額", "", ZaiFwConst.SharedImport.Payment.Seikyu_WithholdTax1.Value))

            lblPayments.Text = "売掛区分"
        ElseIf ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri AndAlso
            DataClass = ZaiFwConst.SharedImport.DataClass.ReceivableDeposit Then
            'マッピングコンボ設定
            pnlCategory.Visible = True
            cboPayments.Items.Clear()
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "現金", "", ZaiFwConst.SharedImport.Payment.Seikyu_CashPickup.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "振込", "", ZaiFwConst.SharedImport.Payment.Seikyu_Transfer.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "手形(電子記録債権)", "", ZaiFwConst.SharedImport.Payment.Seikyu_BillsReceivable.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "手数料", "", ZaiFwConst.SharedImport.Payment.Seikyu_Fees.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "買掛相殺額", "", ZaiFwConst.SharedImport.Payment.Seikyu_PayableOffset.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "その他相殺額", "", ZaiFwConst.SharedImport.Payment.Seikyu_OtherOffset.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "源泉徴収税額", "", ZaiFwConst.SharedImport.Payment.Seikyu_WithholdTax2.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "過剰入金額", "", ZaiFwConst.SharedImport.Payment.Seikyu_Overpayment.Value))

            lblPayments.Text = "入出金区分"
        ElseIf ServiceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then
            'マッピングコンボ設定
            pnlCategory.Visible = True
            cboPayments.Items.Clear()
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行振込", "", ZaiFwConst.SharedImport.Payment.BillOne_BankTransfer.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "海外送金", "", ZaiFwConst.SharedImport.Payment.BillOne_OverseasRemittance.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "口座引落", "", ZaiFwConst.SharedImport.Payment.BillOne_DirectDebit.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "支払手形", "", ZaiFwConst.SharedImport.Payment.BillOne_BillsPayable.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "払込（納付書）", "", ZaiFwConst.SharedImport.Payment.BillOne_PaymentSlip.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "クレジットカード", "", ZaiFwConst.SharedImport.Payment.BillOne_DebitCard.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "電子手形", "", ZaiFwConst.SharedImport.Payment.BillOne_BillsElectronic.Value))
            cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "その他", "", ZaiFwConst.SharedImport.Payment.BillOne_Other.Value))

            lblPayments.Text = "支払方法"
        Else
            pnlCategory.Visible = False
            cboPayments.Items.Clear()
        End If

        'コンボ初期設定
        If cboPayments.Visible Then
            ' The combo selects the item whose value equals the Payment property only when exactly
            ' one item matches. Otherwise, including when Payment is Nothing, it falls back to the
            ' first item.
            Dim matchItems As GrapeCity.Win.Input.MatchedComboItemCollection = If(Payment Is Nothing, Nothing, cboPayments.FindObject(Payment.Value, GrapeCity.Win.Input.TargetMember.Value))
            If matchItems IsNot Nothing AndAlso matchItems.Count = 1 Then
                cboPayments.SelectedItem = matchItems(0)
            Else
                cboPayments.SelectedIndex = 0
            End If
        End If

        'マスタデータ取得時以外、支払方法区分コンボは非活性
        If isMasterDataLoad = False Then
            ' In field-only mode the payment cannot be switched. The filter therefore stays on the
            ' payment chosen here.
            Me.cboPayments.Enabled = isMasterDataLoad
        End If

        ' The base initialisation runs after the combo is filled, and ResizeMapping then fits the
        ' name columns.
        MyBase.InitData()

        ResizeMapping()
    End Sub
    ''' <summary>
    ''' データの再表示設定
    ''' </summary>
    ''' <param name="isFocus">フォーカスの設定を行うか</param>
    ''' <remarks></remarks>
    Friend Overrides Sub SetMappingView(Optional ByVal isFocus As Boolean = True)
        ' Load assigns the view only after InitData, so calls before that point do nothing.
        If m_mappingView Is Nothing Then
            Exit Sub
        End If

        '自科目への表示データ絞込
        m_mappingView.RowFilter = GetFilterText(False)
        '自科目へのソート条件追加（優先順位でソート）
        m_mappingView.Sort = "PreferenceOrder"

        ' The view is sorted by PreferenceOrder and the entry row has order 0, so it should be
        ' first. When the first row is not Renban 0, or the view is empty, a new entry row is
        ' added and accepted.
        If 0 = m_mappingView.Count OrElse _
            CType(m_mappingView.Item(0).Row, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow).Renban <> 0 Then
            ' Renbanが0（追加行）以外の行のみの場合、追加行もデータテーブルに追加する
            m_MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(GetNewMappingRow(0))
            m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()
        End If

        ' The highlight index is cleared and recomputed only in field-only mode with a requested
        ' Renban. In master mode no row is highlighted.
        registMRowIndex = -1
        'maxMappingRowを更新
        If Not isMasterDataLoad AndAlso JiKamokuRenban <> -1 Then
            '渡されたRenbanから行インデックスを取得する
            SetRegistMRowIndex()
        End If

        '画面設定データをセット
        SetAllRow()

        If Not m_mappingView Is Nothing Then
            ' A blank row is appended when the grid holds only one row or its last row has input.
            ' This keeps one empty row at the bottom for typing.
            If dgdMapping.MaxMRows = 1 OrElse Not IsEmptyRow(GetViewRow(dgdMapping.MaxMRows - 1)) Then
                ' 行がない場合と最終行に入力がある場合は追加行を追加
                AddNewRow()
            End If
        End If

        If isFocus Then
            ' Focus goes to the highlighted row's name column when one was found, otherwise to the
            ' code column of row 0.
            If registMRowIndex = -1 Then
                ' フォーカスをコード列に
                SetSheetFocus(0, "KamokuCode")
            Else
                ' フォーカスを先頭列に
                SetSheetFocus(registMRowIndex, "TradeName")
            End If
        End If
    End Sub

    ''' <summary>
    ''' マッピングビュー行データをシート行へセットする
    ''' </summary>
    ''' <param name="mRowIndex">行インデックス</param>
    ''' <param name="isBackColor">背景色設定フラグ</param>
    ''' <param name="isRowAdd">行追加イベント以外からの呼び出し時（ロック／アンロック制御に必要）</param>
    ''' <remarks></remarks>
    Friend Overrides Sub SetMRowValue(ByVal mRowIndex As Integer, ByVal isBackColor As Boolean, _
                                      Optional ByVal isRowAdd As Boolean = False, _
                                      Optional ByVal isShohizeiOnly As Boolean = False)

        ' The caller's redraw state is saved and restored in Finally. When AddNewRow or the SF9
        ' handler call this in a loop with redraw off, drawing is not switched back on halfway.
        Dim intStart As Boolean
        intStart = Me.dgdMapping.Redraw

        Try
            Me.dgdMapping.Redraw = False

            ' When a row is being added at the active row, the active edit is left first so that
            ' cell is not written over while still in edit mode.
            If isRowAdd AndAlso Me.dgdMapping.ActiveMRowIndex = mRowIndex Then
                Me.dgdMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeaveCell)
            End If

            Dim sheetViewRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(mRowIndex)

            '行に表示されるデータをセット
            dgdMapping(mRowIndex, "ServiceType").Value = sheetViewRow.ServiceType
            ' The key columns are copied into the grid row as well, so each grid row carries the
            ' key of the mapping row it shows.
            dgdMapping(mRowIndex, "KamokuType").Value = sheetViewRow.KamokuType
            dgdMapping(mRowIndex, "DataClass").Value = sheetViewRow.DataClass
            dgdMapping(mRowIndex, "Payment").Value = sheetViewRow.Payment
            dgdMapping(mRowIndex, "Renban").Value = sheetViewRow.Renban
            dgdMapping(mRowIndex, "PreferenceOrder").Value = sheetViewRow.PreferenceOrder

            'コード項目の取得
            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamouRow(sheetViewRow.KamokuNaibuID)

            '消費税のみの場合はスキップ
            If Not isShohizeiOnly Then
                ' The entry row (Renban 0) shows RenbanZeroText in the name and contents cells and
                ' disables them and their conditions. Real rows show the stored values.
                If sheetViewRow.Renban = 0 Then
                    dgdMapping(mRowIndex, "TradeName").Enabled = False
                    dgdMapping(mRowIndex, "TradeNameConditions").Enabled = False
                    dgdMapping(mRowIndex, "TradeName").Value = RenbanZeroText
                    dgdMapping(mRowIndex, "TradeNameConditions").Value = String.Empty
                    dgdMapping(mRowIndex, "Contents").Enabled = False
                    dgdMapping(mRowIndex, "ContentsConditions").Enabled = False
                    dgdMapping(mRowIndex, "Contents").Value = RenbanZeroText
                    dgdMapping(mRowIndex, "ContentsConditions").Value = String.Empty
                    dgdMapping(mRowIndex, "KingakuConditions").Enabled = False
                    dgdMapping(mRowIndex, "KingakuConditions").Value = String.Empty
                Else
                    dgdMapping(mRowIndex, "TradeName").Value = sheetViewRow.TradeName
                    dgdMapping(mRowIndex, "TradeNameConditions").Value = sheetViewRow.TradeNameConditions
                    dgdMapping(mRowIndex, "Contents").Value = sheetViewRow.Contents
                    dgdMapping(mRowIndex, "ContentsConditions").Value = sheetViewRow.ContentsConditions
                    dgdMapping(mRowIndex, "KingakuConditions").Value = sheetViewRow.KingakuConditions
                End If

                'コード項目の表示
                SetKamoku(mRowIndex, kamokuRow, True)
            End If

            If IsShohizeiEnable = True Then
                '消費税入力項目の活性制御
                SetShohizeiInputColumnEnable(mRowIndex, True, sheetViewRow)
                '消費税表示に必要な処理
                RedrawShohizeiKbn(mRowIndex, sheetViewRow)

                'デフォルトのLock設定を上書きする
                Dim aiteKamokuMappingCell As GrapeCity.Win.ElTabelle.MCell = dgdMapping(mRowIndex, "AiteKamokuMapping")
                ' The AiteKamokuMapping cell is disabled while the combo is visible and shows
                ' Seikyu_Overpayment. This matches ShowAiteKamokuMapping, which refuses that
                ' payment.
                aiteKamokuMappingCell.Enabled = If(cboPayments.Visible AndAlso cboPayments.SelectedItem.Value.ToString.Equals(ZaiFwConst.SharedImport.Payment.Seikyu_Overpayment.Value), False, True)
            Else
                '消費税入力項目の非活性制御
                SetShohizeiInputColumnEnable(mRowIndex, False, sheetViewRow)
            End If

            ' SetRegistBackColor is called on every write, so the highlighted row keeps its colour
            ' after any rewrite.
            SetRegistBackColor(mRowIndex)

            ' When no seikyuKbnData entry matches the row's SeikyuKbn, a new default
            ' ZaiFwSeikyuKbnData is used. Its ControlKbn then drives the colour and the
            ' TokureiName state below.
            Dim controlRow As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x As ZaiFwSeikyuKbnData) x.SeikyuKbn = sheetViewRow.SeikyuKbn)
            controlRow = If(controlRow Is Nothing, New ZaiFwSeikyuKbnData, controlRow)
            SetSeikyuKbnBackColor(dgdMapping(mRowIndex, "SeikyuKbn_Input"), mRowIndex, controlRow.ControlKbn)

            ' TokureiName is enabled and its editor looks up the stored name only when ControlKbn
            ' is "1". For any other value the cell is disabled and cleared.
            If controlRow.ControlKbn = "1" Then
                dgdMapping(mRowIndex, "TokureiName").Enabled = True
                Dim setEditor As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = CType(dgdMapping(mRowIndex, "TokureiName").Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor)

                dgdMapping(mRowIndex, "TokureiName").Value = setEditor.FindString(sheetViewRow.TokureiName, GrapeCity.Win.ElTabelle.Editors.TargetMember.Value)
            Else
                dgdMapping(mRowIndex, "TokureiName").Enabled = False
                dgdMapping(mRowIndex, "TokureiName").Value = String.Empty
            End If


        Finally
            Me.dgdMapping.Redraw = intStart
        End Try
    End Sub
    ''' <summary>
    ''' 登録済み行の行インデックスを設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetRegistMRowIndex()
        ' Linear search of the view. The first row whose Renban equals JiKamokuRenban becomes
        ' registMRowIndex, and it stays -1 when none matches or master data was loaded.
        registMRowIndex = -1
        If Not isMasterDataLoad AndAlso JiKamokuRenban <> -1 Then
            For i As Integer = 0 To m_mappingView.Count - 1
                If GetViewRow(i).Renban = JiKamokuRenban Then
                    registMRowIndex = i
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' 登録済み行ならシートの背景を緑色へ設定する
    ''' </summary>
    ''' <param name="mRowIndex">行インデックス</param>
    ''' <remarks></remarks>
    Friend Overrides Sub SetRegistBackColor(ByVal mRowIndex As Integer)
        ' Negative indexes are ignored, so a -1 from SetRegistMRowIndex never reaches the grid.
        If Not (mRowIndex >= 0) Then
            Exit Sub
        End If

        ' The highlighted row gets registBackColor and every other row gets the default colour.
        ' This clears a highlight left on a row that was rewritten.
        Dim backColor As System.Drawing.Color = If(mRowIndex = registMRowIndex, registBackColor, Nothing)

        ' Covers sub-rows 0 to 3 and columns 0 to 6 of the multi-row record. Locked cells are
        ' skipped so their own colouring is kept.
        For mRow As Integer = 0 To 3
            For i As Integer = 0 To 6
                If Not dgdMapping(mRowIndex, i, mRow).Lock Then
                    dgdMapping(mRowIndex, i, mRow).BackColor = backColor
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' 行の追加
    ''' </summary>
    ''' <param name="mRowIndex">追加位置（未指定ならば追加）</param>
    ''' <remarks></remarks>
    Friend Overrides Sub AddNewRow(Optional ByVal mRowIndex As Integer = -1)
        ' With mRowIndex -1 the new row is appended with the next PreferenceOrder. Otherwise it is
        ' inserted at mRowIndex and takes that row's order.
        Dim intStart As Boolean
        intStart = Me.dgdMapping.Redraw

        Try
            Me.dgdMapping.Redraw = False

            Dim preferenceOrder As Integer = -1
            Dim oldRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            Dim mapRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            Dim i As Integer


            ' Every view row whose order is at least the target's is shifted by one. Example:
            ' orders 0,1,2,3 and an insert at index 2 turn 2 and 3 into 3 and 4, and the new row
            ' gets 2.
            If mRowIndex <> -1 Then
                '追加位置に優先順位がある場合、もともと追加位置以降にあったマッピング行の優先順位を後ろにずらす
                preferenceOrder = GetViewRow(mRowIndex).PreferenceOrder

                For i = m_mappingView.Count - 1 To 0 Step -1
                    oldRow = GetViewRow(i)

                    If (oldRow.PreferenceOrder >= preferenceOrder) Then
                        mapRow = GetViewRow(i)
                        mapRow.PreferenceOrder = mapRow.PreferenceOrder + 1
                    End If
                Next
            End If

            'マッピング行データセットに書き込む
            m_MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(GetNewMappingRow(preferenceOrder))
            m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()

            ' The grid is kept in step with the table: InsertMRow at the index for an insert, or
            ' one more row for an append.
            If mRowIndex <> -1 Then
                dgdMapping.InsertMRow(mRowIndex, False)
            Else
                dgdMapping.MaxMRows += 1
            End If

            'データの再表示設定
            '現在のピボットビューの状態で再表示
            dgdMapping.Redraw = False

            ' An append renders only the new last row, with isRowAdd so an active edit there is
            ' left first. An insert re-renders from the last row back to the insertion point.
            If mRowIndex = -1 Then
                SetMRowValue(dgdMapping.MaxMRows - 1, True, True)
            Else
                For i = dgdMapping.MaxMRows - 1 To mRowIndex Step -1
                    SetMRowValue(i, True)
                Next
            End If

        Finally
            Me.dgdMapping.Redraw = intStart
        End Try
    End Sub

    ''' <summary>
    ''' 対象行データが画面上空白行に対応しているか
    ''' </summary>
    ''' <param name="row">対象行(定型即時登録データセット)</param>
    ''' <returns>判定結果(True:空白)</returns>
    ''' <remarks></remarks>
    Friend Overrides Function IsEmptyRow(ByVal row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) As Boolean
        ' Only this form's own kind can count as empty. Counterpart rows always return False, so
        ' IsValid always checks them and DataSave never deletes them.
        If row.KamokuType <> KamokuType Then
            Return False
        End If

        ' For a real row, a TradeName makes it non-empty at once. With no name, any contents or a
        ' nonzero KingakuConditions still makes it non-empty. The entry row skips these name
        ' tests.
        If row.Renban <> 0 Then
            If row.TradeName = String.Empty Then
                If Not row.Contents = String.Empty OrElse _
                   Not row.Contents = String.Empty OrElse Not row.KingakuConditions = 0 Then

                    Return False
                End If
            Else
                Return False
            End If
        End If

        '消費税項目が空の場合のみコード系項目をチェック
        If Not IsShohizeiEnable OrElse _
           (IsShohizeiEnable AndAlso _
            row.InputKbn = String.Empty AndAlso _
            row.ZeiritsuKbn = String.Empty AndAlso row.IsKazeiKbnNull AndAlso _
            row.SeikyuKbn = String.Empty AndAlso _
            row.TokureiName = String.Empty) Then

            '通帳の自科目はコード系項目の表示がないため条件を外す
            Dim isPassbook As Boolean = If(ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                                           row.KamokuType = "0" AndAlso
                                           row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value, True, False)

            'コード系項目の空チェック
            If (isPassbook AndAlso row.Renban <> 0) OrElse _
               (Not isPassbook AndAlso row.KamokuNaibuID = 0 AndAlso _
                row.HojoNaibuID = 0 AndAlso row.BumonNaibuID = 0) Then

                ' Reached only when the tax fields are all blank or tax is off. Own passbook rows
                ' with a Renban are empty once their names are blank, since they show no code
                ' columns. Other rows are empty only when the account, subaccount and department
                ' IDs are all 0.
                Return True
            End If
            ' A passbook entry row (Renban 0) falls here and is never empty. For other services a
            ' blank entry row is empty, which IsValid then rejects.
            Return False
        End If
        ' Any filled tax field while tax input is enabled makes the row non-empty.
        Return False
    End Function

    ''' <summary>
    ''' 入力内容チェック処理
    ''' </summary>
    ''' <returns>判定結果(True:OK)</returns>
    ''' <remarks></remarks>
    Friend Overrides Function IsValid() As Boolean
        ' Only the first error is kept. Each check records the message ID, the column key and the
        ' grid row, then leaves the loop.
        Dim errorMessageId As String = String.Empty
        Dim errorControlKey As String = String.Empty
        Dim errorRow As Integer = -1

        For mIndex As Integer = 0 To dgdMapping.MaxMRows - 1
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(mIndex)

            ' Non-empty rows get the field checks below. An empty row is only an error when it is
            ' the entry row (Renban 0).
            If row IsNot Nothing AndAlso Not IsEmptyRow(row) Then
                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

                '単一行内でのバリデーション
                If row.Renban <> 0 AndAlso dgdMapping(mIndex, "TradeName").Text = String.Empty Then
                    errorMessageId = "Zai_Err_InputBlank"
                    errorControlKey = "TradeName"
                    errorRow = mIndex
                    Exit For
                ElseIf row.Renban <> 0 AndAlso dgdMapping(mIndex, "TradeNameConditions").Value.ToString = "0" Then
                    errorMessageId = "Zai_Err_InputBlank"
                    errorControlKey = "TradeNameConditions"
                    errorRow = mIndex
                    Exit For
                ElseIf row.Renban <> 0 AndAlso dgdMapping(mIndex, "Contents").Text <> String.Empty AndAlso dgdMapping(mIndex, "ContentsConditions").Value.ToString = "0" Then
                    errorMessageId = "Zai_Err_InputBlank"
                    errorControlKey = "ContentsConditions"
                    errorRow = mIndex
                    Exit For
                End If

                'コード系必須入力項目のチェック（通帳の自科目は対象外）
                If Not (ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                    row.KamokuType = "0" AndAlso
                    row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value) Then

                    ' The account code is required and must resolve through GetKamouRow, except on
                    ' own passbook rows, which show no code columns.
                    If dgdMapping(mIndex, "KamokuCode").Text.Trim = String.Empty Then
                        errorMessageId = "Zai_Err_InputBlank"
                        errorControlKey = "KamokuCode"
                        errorRow = mIndex
                        Exit For
                    Else
                        kamokuRow = GetKamouRow((dgdMapping(mIndex, "KamokuCode").Text.Trim))

                        If kamokuRow Is Nothing Then
                            errorMessageId = "Zai_Err_KamokuCode"
                            errorControlKey = "KamokuCode"
                            errorRow = mIndex
                            Exit For
                        End If
                    End If
                End If
                ' A subaccount code is checked only when the resolved account has HojoShiyoKbn set
                ' and a code was entered. An unknown code is reported at the KamokuCode column.
                If Not kamokuRow Is Nothing AndAlso kamokuRow.HojoShiyoKbn Then
                    If Not dgdMapping(mIndex, "HojoCode").Text = String.Empty Then
                        Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoRow(kamokuRow.KamokuNaibuID, (dgdMapping(mIndex, "HojoCode").Text.ToString))

                        If hojoRow Is Nothing Then
                            errorMessageId = "Zai_Err_HojoCode"
                            errorControlKey = "KamokuCode"
                            errorRow = mIndex
                            Exit For
                        End If
                    End If
                End If

                '部門を使わない場合があるので、そのチェック
                If kamokuRow IsNot Nothing Then
                    ' Department or project codes are checked only when the basic settings and the
                    ' account both enable that dimension. A code that GetBumonRow cannot find is
                    ' an error.
                    If (BasicInfoRow.BumonKanriShiyoKbn AndAlso kamokuRow.BumonShiyoKbn) OrElse
                        (BasicInfoRow.ProjectKanriShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn) Then
                        If Not dgdMapping(mIndex, "BumonCode").Text = String.Empty Then
                            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = GetBumonRow((dgdMapping(mIndex, "BumonCode").Text.ToString), kamokuRow)
                            'ベースから取得されたデータが空の場合エラー
                            Dim flg As Boolean = False
                            If bumonRow IsNot Nothing Then
                                ' For KyotsuhiBumon "0" or "1" the code is rejected unless
                                ' department management is on for both settings and account. For
                                ' "5" or "6" it is rejected unless project management is. Any
                                ' other value leaves flg False and is accepted.
                                Select Case bumonRow.KyotsuhiBumon
                                    Case "0", "1"
                                        flg = Not (BasicInfoRow.BumonKanriShiyoKbn AndAlso kamokuRow.BumonShiyoKbn)
                                    Case "5", "6"
                                        flg = Not (BasicInfoRow.ProjectKanriShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn)
                                End Select
                            End If
                            If bumonRow Is Nothing OrElse flg Then
                                errorMessageId = "Zai_Err_BumonProjectCode"
                                errorControlKey = "BumonCode"
                                errorRow = mIndex
                                Exit For
                            End If
                        End If
                    End If
                End If
                If IsShohizeiEnable Then
                    If Not dgdMapping(mIndex, "KazeiKbn_Input").Text.ToString = String.Empty Then
                        ' A taxation code entered in KazeiKbn_Input must resolve through
                        ' GetKazeiRow.
                        If GetKazeiRow(CInt(dgdMapping(mIndex, "KazeiKbn_Input").Text)) Is Nothing Then
                            errorMessageId = "Zai_Err_SyohizeiKazeiKbn"
                            errorControlKey = "KazeiKbn_Input"
                            errorRow = mIndex
                            Exit For
                        End If
                    End If
                End If
            ElseIf row IsNot Nothing AndAlso row.Renban = 0 Then
                If ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then
                    If row.KamokuType <> "0" OrElse Not (row.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse
                       row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) Then
                        errorMessageId = "Zai_Err_InputBlank"
                        errorControlKey = "KamokuCode"
                        errorRow = mIndex
                        Exit For
                    End If
                Else
                    errorMessageId = "Zai_Err_InputBlank"
                    errorControlKey = "KamokuCode"
                    errorRow = mIndex
                    Exit For
                End If

            End If
        Next

        ' When the failing row is hidden by the filter, every row's heights are reset from the
        ' template and the filter is rebuilt. This makes the row visible before focus is put on
        ' it.
        If errorMessageId <> String.Empty Then
            ' エラー発生時にフィルターで非表示になっている行を表示する
            If dgdMapping.MRows(errorRow).GetRowHeight(0) = 0 Then
                Try
                    ' disableFilterSet is raised while heights are rewritten and lowered in
                    ' Finally, even if SetRowHeight throws.
                    disableFilterSet = True
                    Me.dgdMapping.Redraw = False
                    Dim template As GrapeCity.Win.ElTabelle.Template = dgdMapping.Template
                    For mIndex As Integer = 0 To dgdMapping.MaxMRows - 1
                        For i As Integer = 0 To template.Cells.MaxRows - 1
                            dgdMapping.MRows(mIndex).SetRowHeight(i, template.Cells.GetRowHeight(i))
                        Next
                    Next
                Finally
                    Me.dgdMapping.Redraw = True
                    disableFilterSet = False
                End Try
                IsFilter = False
                SetFilter()
            End If

            'エラーフォーカス
            SetSheetFocus(errorRow, errorControlKey)

            'エラーメッセージ
            UIUtil.ShowMessage(Me.UserContext, errorMessageId, "", "", "", "", "", "")
            'フォーカス設定
            dgdMapping.Focus()

            ' Callers stop on False: the confirm button, the Yes path of FormClosing and the
            ' payment combo's Leave.
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' データ保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub DataSave()

        'マッピングデータのうち、空行のものはデータセットから消す（画面に表示されてないものを消しているだけ）
        For i As Integer = m_MappingData.M_ZaiSharedImportMapping.Rows.Count - 1 To 0 Step -1
            ' Own-kind real rows that are empty are deleted, walking backward over the table.
            ' Delete only marks them, and AcceptChanges further down removes them. The entry row
            ' and counterpart rows are kept.
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = m_MappingData.M_ZaiSharedImportMapping.Item(i)
            If row.KamokuType = KamokuType AndAlso row.Renban <> 0 AndAlso IsEmptyRow(row) Then
                m_MappingData.M_ZaiSharedImportMapping.Item(i).Delete()
            End If
        Next

        'preferenceOrder整理（科目・適用条件以降のみ対象）
        Dim prevData As String = String.Empty
        ' Own-kind real rows are sorted by service type, data class, payment and PreferenceOrder,
        ' and renumbered from 1 in each group. Example: a group with orders 2,5,9 becomes 1,2,3.
        ' Entry rows keep order 0.
        Dim preferenceOrder As Integer = 1
        For Each mRow As Zai.Fw.Data.ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In _
                                                                m_MappingData.M_ZaiSharedImportMapping.Select(String.Format("KamokuType='{0}' AND Renban<>0", _
                                                                                                  KamokuType), _
                                                                         "ServiceType ASC, KamokuType ASC, DataClass ASC, Payment ASC, PreferenceOrder ASC")

            ' The group key joins the four grouping columns. The counter restarts at 1 whenever
            ' the key differs from the previous row's.
            Dim presentData As String = String.Format("{0}:{1}:{2}:{3}", _
                                                      mRow.ServiceType, _
                                                      mRow.KamokuType, _
                                                      mRow.DataClass, _
                                                      mRow.Payment)
            If Not prevData = presentData Then
                prevData = presentData
                preferenceOrder = 1
            End If
            mRow.PreferenceOrder = preferenceOrder
            preferenceOrder += 1
        Next



        ' Accepting here removes the rows marked by Delete, so the rest of the method and the
        ' gateway call only see rows that remain.
        m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()

        ' For the Seikyu_Overpayment payment, every own row of this service type, data class and
        ' payment needs a kind "1" row with the same Renban and AiteRenban 0. Missing ones are
        ' created with fixed defaults. The lookup runs through MappingData.
        If ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri _
            AndAlso Payment = ZaiFwConst.SharedImport.Payment.Seikyu_Overpayment Then

            For Each mRow As Zai.Fw.Data.ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In _
                                                                    MappingData.M_ZaiSharedImportMapping.Where(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                                                                            x.ServiceType = ServiceType.Value AndAlso _
                                                                                                                            x.KamokuType = KamokuType AndAlso _
                                                                                                                            x.DataClass = DataClass.Value AndAlso _
                                                                                                                            x.Payment = Payment.Value).ToList

                ' FirstOrDefault matches on service type, data class, payment and Renban with kind
                ' "1" and AiteRenban 0. A row is created only when this returns Nothing, so
                ' existing rows are never duplicated.
                Dim targetRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = MappingData.M_ZaiSharedImportMapping.FirstOrDefault(Function(x As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                                                                                 x.ServiceType = mRow.ServiceType AndAlso _
                                                                                                 x.KamokuType = "1" AndAlso _
                                                                                                 x.DataClass = mRow.DataClass AndAlso _
                                                                                                 x.Payment = mRow.Payment AndAlso _
                                                                                                 x.Renban = mRow.Renban AndAlso _
                                                                                                 x.AiteRenban = 0)
                If targetRow Is Nothing Then
                    'マッピング行データセットに書き込む
                    targetRow = MappingData.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow
                    targetRow.JimushoID = Me.UserContext.JimushoID
                    targetRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    targetRow.ServiceType = ServiceType.Value
                    targetRow.KamokuType = "1"
                    targetRow.DataClass = DataClass.Value
                    targetRow.Payment = Payment.Value
                    targetRow.Renban = mRow.Renban
                    targetRow.AiteRenban = 0
                    targetRow.PreferenceOrder = 1
                    targetRow.IsAutoRegist = False
                    targetRow.IsPointPay = False
                    targetRow.ContentsConditions = "0"
                    targetRow.KamokuNaibuID = -9999
                    targetRow.KingakuConditions = 0
                    targetRow.TekiyoConditions = "0"

                    MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(targetRow)
                End If

            Next
        End If

        'データ登録
        Dim gateway As ZaiFtSharedImportBusinessLogicGW = New ZaiFtSharedImportBusinessLogicGW()
        ' The whole mapping table goes to the gateway with the service type. If this throws, the
        ' origin copy is not refreshed and DialogResult is not set.
        gateway.SetSharedMappingData(Me.UserContext, m_MappingData, ServiceType.Value)
        'データ保存後は差分確認用のデータセットを更新する
        m_MappingDataOrigin = CType(m_MappingData.Copy, ZaiSharedImportMappingData)

        ' Reached only after the gateway call returns. The origin copy was refreshed just above,
        ' so later change checks compare against the saved state.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

#End Region

#Region " プライベート関数 "

    '===============================================================================
    ' 機能 : マッピングシートの表示部分のサイズ調整
    '-------------------------------------------------------------------------------
    ' パラメータ : なし
    '-------------------------------------------------------------------------------
    ' 戻り値 : なし
    '-------------------------------------------------------------------------------
    ' 機能説明 : 
    '-------------------------------------------------------------------------------
    ' 備考 : 
    '===============================================================================
    Private Sub ResizeMapping()
        ' vDelta is the grid's width above its minimum, split 8:13 between the two name columns on
        ' top of 251 each. Example: 210 extra pixels give 251+80 and 251+130.
        Dim vDelta As Integer = dgdMapping.Width - dgdMapping.MinimumSize.Width
        dgdMapping.SetColumnWidth(0, 1, 251 + CInt(vDelta * 8 / 21))
        dgdMapping.SetColumnWidth(1, 1, 251 + CInt(vDelta * 13 / 21))
    End Sub
    ''' <summary>
    ''' Builds the RowFilter for the view by joining clauses with AND. isAllKamoku drops the
    ''' KamokuType clause; the only call here passes False. A hidden combo or no selection gives
    ''' "Payment = ' '", which matches the single-space Payment GetNewMappingRow assigns.
    ''' </summary>
    Private Function GetFilterText(Optional isAllKamoku As Boolean = False) As String
        Dim filterList As List(Of String) = New List(Of String)
        filterList.Add(String.Format("ServiceType = '{0}'", ServiceType))
        If Not isAllKamoku Then
            filterList.Add(String.Format("KamokuType = '{0}'", KamokuType))
        End If
        filterList.Add(String.Format("DataClass = '{0}'", DataClass))
        If cboPayments.Visible AndAlso cboPayments.SelectedItem IsNot Nothing Then
            filterList.Add(String.Format("Payment = '{0}'", cboPayments.SelectedItem.Value.ToString))
        Else
            filterList.Add("Payment = ' '")
        End If
        Return String.Join(" AND ", filterList.ToArray)
    End Function

    ''' <summary>
    ''' 相手科目登録確認処理
    ''' </summary>
    ''' <returns>False:相手科目登録なし、True:相手科目登録あり</returns>
    ''' <remarks></remarks>
    Private Function CheckAiteKamokuRegist() As Boolean
        ' Returning True stops the save. There is no question for the Seikyu_Overpayment payment,
        ' or when no counterpart is pending, no target Renban is set, or one is already linked.
        ' Otherwise the user must accept leaving it unregistered.
        If Not RegistAiteKamoku Is Nothing AndAlso
                ServiceType = ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri AndAlso
                Payment = ZaiFwConst.SharedImport.Payment.Seikyu_Overpayment Then

            Return False

        ElseIf Not RegistAiteKamoku Is Nothing AndAlso Not TargetRenban = -1 AndAlso AiteKamokuRenban = 0 Then
            '相手科目登録確認処理を行う
            If UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtSharedMappingJiKamoku_AiteKamokuUnRegist, _
                                            MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                Return False
            Else
                'エラー
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub ShowAiteKamokuMapping()
        ' GetViewRow(-1) gives the active row; a missing or empty row opens nothing.
        Dim mapRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(-1)
        If mapRow Is Nothing Then
            Exit Sub
        End If
        If IsEmptyRow(mapRow) Then
            Exit Sub
        End If

        '過剰入金額の場合、画面遷移しない
        If cboPayments.Visible AndAlso cboPayments.SelectedItem.Value.ToString.Equals(ZaiFwConst.SharedImport.Payment.Seikyu_Overpayment.Value) Then
            UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedMappingJiKamoku_OverpaymentMapping)
            Exit Sub
        End If

        ' For AccountingBook rows the form's own Payment is passed to the child. Other data
        ' classes pass the row's stored Payment.
        Dim bPayment As String = If(mapRow.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value, Me.Payment.Value, mapRow.Payment)
        Using frm As New frmZaiFtSharedMappingAiteKamoku
            With frm
                .ServiceType = ZaiFwConst.SharedImport.ServiceType.FromString(mapRow.ServiceType)
                .DataClass = ZaiFwConst.SharedImport.DataClass.FromString(mapRow.DataClass)
                .Payment = ZaiFwConst.SharedImport.Payment.FromString(bPayment)
                .Renban = mapRow.Renban
                ' The child gets two copies of the current table, one to edit and one as its
                ' origin. Nothing changes in this form's table unless the child returns OK.
                .MappingData = CType(Me.m_MappingData.Copy, ZaiSharedImportMappingData)
                .MappingDataOrigin = CType(Me.m_MappingData.Copy, ZaiSharedImportMappingData)
                .KomonsakiData = KomonsakiData
                .KomonsakiEarlyShohizeiData = KomonsakiEarlyShohizeiData
                .BasicInfoData = BasicInfoData
                .ZeiritsuData = ZeiritsuData
                .InputKbnNameData = InputKbnNameData
                .InvoiceTokureiData = InvoiceTokureiData
                .FintechYosoConvertReceiptData = FintechYosoConvertReceiptData
                .isMasterDataLoad = isMasterDataLoad


                ' Pre-registration applies only to the row this form was opened for. An already
                ' known AiteKamokuRenban is passed straight through; otherwise a pending
                ' RegistAiteKamoku is turned into a counterpart row in the child's copy.
                If mapRow.Renban = JiKamokuRenban Then
                    .TargetRenban = JiKamokuRenban
                    '行をクリックしたときはRenban
                    If Not Me.AiteKamokuRenban = 0 Then
                        'Renban指定時点で相手科目Renbanの指定が可能な場合に指定
                        .AiteKamokuRenban = Me.AiteKamokuRenban
                    ElseIf Not RegistAiteKamoku Is Nothing Then
                        'もし、元のRenban指定がなく自科目指定のみの場合なら
                        '存在しないなら追加、存在するならデータすべてが一致する場合のみ現状のRenbanを指定。
                        Dim targetRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = _
                            .MappingData.M_ZaiSharedImportMapping.FindByJimushoIDNaibuIDServiceTypeKamokuTypeDataClassPaymentRenbanAiteRenban(mapRow.JimushoID, mapRow.NaibuID, mapRow.ServiceType, "1",
                                                                                                      mapRow.DataClass, bPayment, mapRow.Renban, 0)

                        ' A kind "1" row with this Renban and AiteRenban 0 must exist in the
                        ' child's copy. If it is missing, one is made with the child's
                        ' GetNewMappingRow(0), given this user's office and client IDs, and added.
                        If targetRow Is Nothing Then
                            targetRow = .GetNewMappingRow(0)
                            targetRow.JimushoID = Me.UserContext.JimushoID
                            targetRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                            .MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(targetRow)
                            .MappingData.AcceptChanges()
                        End If

                        '相手科目マッピング行データ作成
                        Dim newRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = .GetNewMappingRow(-1)
                        newRow.JimushoID = Me.UserContext.JimushoID
                        newRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                        newRow.SetTradeNameNull()
                        newRow.SetTradeNameConditionsNull()
                        newRow.Contents = RegistAiteKamoku.Contents
                        If newRow.Contents = String.Empty Then
                            newRow.SetContentsNull()
                            newRow.ContentsConditions = "0"
                        Else
                            newRow.ContentsConditions = "4"
                        End If
                        newRow.AiteKamokuName = RegistAiteKamoku.AiteKamokuName
                        If newRow.AiteKamokuName = String.Empty Then
                            newRow.SetAiteKamokuNameNull()
                            newRow.AiteKamokuNameConditions = "0"
                        Else
                            newRow.AiteKamokuNameConditions = "4"
                        End If
                        newRow.AiteHojoName = RegistAiteKamoku.AiteHojoName
                        If newRow.AiteHojoName = String.Empty Then
                            newRow.SetAiteHojoNameNull()
                            newRow.AiteHojoNameConditions = "0"
                        Else
                            newRow.AiteHojoNameConditions = "4"
                        End If
                        newRow.SetAiteBumonNameNull()
                        newRow.AiteBumonConditions = "0"
                        newRow.KamokuNaibuID = RegistAiteKamoku.KamokuNaibuID
                        If RegistAiteKamoku.HojoNaibuID = -1 Then
                            newRow.SetHojoNaibuIDNull()
                        Else
                            newRow.HojoNaibuID = RegistAiteKamoku.HojoNaibuID
                        End If
                        If RegistAiteKamoku.BumonNaibuID = -1 Then
                            newRow.SetBumonNaibuIDNull()
                        Else
                            newRow.BumonNaibuID = RegistAiteKamoku.BumonNaibuID
                        End If
                        If RegistAiteKamoku.InputKbn = String.Empty Then
                            newRow.SetInputKbnNull()
                        Else
                            newRow.InputKbn = RegistAiteKamoku.InputKbn
                        End If
                        If RegistAiteKamoku.ZeiritsuKbn = String.Empty Then
                            newRow.SetZeiritsuKbnNull()
                        Else
                            newRow.ZeiritsuKbn = RegistAiteKamoku.ZeiritsuKbn
                        End If
                        If RegistAiteKamoku.KazeiKbn = -1 Then
                            newRow.SetKazeiKbnNull()
                        Else
                            newRow.KazeiKbn = RegistAiteKamoku.KazeiKbn
                        End If
                        If RegistAiteKamoku.SeikyuKbn = String.Empty Then
                            newRow.SetSeikyuKbnNull()
                        Else
                            newRow.SeikyuKbn = RegistAiteKamoku.SeikyuKbn
                        End If
                        newRow.Tekiyo = RegistAiteKamoku.Tekiyo
                        If newRow.Tekiyo = String.Empty Then
                            newRow.SetTekiyoNull()
                            newRow.TekiyoConditions = "0"
                        Else
                            newRow.TekiyoConditions = "1"
                        End If
                        If RegistAiteKamoku.TokureiName = String.Empty Then
                            newRow.SetTokureiNameNull()
                        Else
                            newRow.TokureiName = RegistAiteKamoku.TokureiName
                        End If

                        If ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then
                            If RegistAiteKamoku.ReceiptYoso = String.Empty Then
                                newRow.SetReceiptYosoNull()
                            Else
                                newRow.ReceiptYoso = RegistAiteKamoku.ReceiptYoso
                            End If
                        Else
                            newRow.SetReceiptYosoNull()
                        End If

                        '相手科目が存在するかどうかチェック
                        Dim targetRenban As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = _
                            .MappingData.M_ZaiSharedImportMapping.FirstOrDefault(Function(row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) _
                                    row.JimushoID = newRow.JimushoID AndAlso _
                                    row.NaibuID = newRow.NaibuID AndAlso _
                                    row.ServiceType = newRow.ServiceType AndAlso _
                                    row.KamokuType = newRow.KamokuType AndAlso _
                                    row.DataClass = newRow.DataClass AndAlso _
                                    row.Payment = newRow.Payment AndAlso _
                                    row.Renban = newRow.Renban AndAlso _
                                    row.NTradeName.Equals(newRow.NTradeName) AndAlso _
                                    row.NTradeNameConditions.Equals(newRow.NTradeNameConditions) AndAlso _
                                    row.NContents.Equals(newRow.NContents) AndAlso _
                                    row.NContentsConditions.Equals(newRow.NContentsConditions) AndAlso _
                                    row.NKingakuConditions.Equals(newRow.NKingakuConditions) AndAlso _
                                    row.NKamokuNaibuID.Equals(newRow.NKamokuNaibuID) AndAlso _
                                    row.NHojoNaibuID.Equals(newRow.NHojoNaibuID) AndAlso _
                                    row.NBumonNaibuID.Equals(newRow.NBumonNaibuID) AndAlso _
                                    row.NInputKbn.Equals(newRow.NInputKbn) AndAlso _
                                    row.NZeiritsuKbn.Equals(newRow.NZeiritsuKbn) AndAlso _
                                    row.NKazeiKbn.Equals(newRow.NKazeiKbn) AndAlso _
                                    row.NSeikyuKbn.Equals(newRow.NSeikyuKbn) AndAlso _
                                    row.NTekiyo.Equals(newRow.NTekiyo) AndAlso _
                                    row.NTekiyoConditions.Equals(newRow.NTekiyoConditions) AndAlso _
                                    row.NTokureiName.Equals(newRow.NTokureiName) AndAlso _
                                    row.NReceiptYoso.Equals(newRow.NReceiptYoso) AndAlso _
                                    row.NAiteKamokuName.Equals(newRow.NAiteKamokuName) AndAlso _
                                    row.NAiteKamokuNameConditions.Equals(newRow.NAiteKamokuNameConditions) AndAlso _
                                    row.NAiteHojoName.Equals(newRow.NAiteHojoName) AndAlso _
                                    row.NAiteHojoNameConditions.Equals(newRow.NAiteHojoNameConditions) AndAlso _
                                    row.NAiteBumonName.Equals(newRow.NAiteBumonName) AndAlso _
                                    row.NAiteBumonConditions.Equals(newRow.NAiteBumonConditions))

                        ' The new row is added only when no row in the child's copy matches it on
                        ' every key and nullable field. Otherwise the existing row's AiteRenban is
                        ' reused, so opening the form twice does not add the counterpart twice.
                        If targetRenban Is Nothing Then
                            'レコードがなければ追加
                            .MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(newRow)
                            .MappingData.AcceptChanges()
                            .AiteKamokuRenban = newRow.AiteRenban
                        Else
                            'レコードがあればその相手科目帳簿連番を利用する
                            .AiteKamokuRenban = targetRenban.AiteRenban
                        End If
                    End If
                End If
                '相手科目指定処理
                Dim ret As DialogResult = FormController.Instance.ShowDialog(frm, Me, Nothing)
                ' On OK the table is cleared and refilled from the child's table. When the child
                ' worked on this form's Renban, its AiteKamokuRenban is stored here, with -1
                ' meaning own-only and stored as 0.
                If ret = Windows.Forms.DialogResult.OK Then
                    'データセットを画面反映
                    m_MappingData.M_ZaiSharedImportMapping.Clear()
                    m_MappingData.M_ZaiSharedImportMapping.Merge(frm.MappingData.M_ZaiSharedImportMapping)
                    If frm.Renban = JiKamokuRenban Then
                        If Not frm.AiteKamokuRenban = -1 Then
                            'もし、相手科目が指定された場合は相手科目Renbanを格納
                            AiteKamokuRenban = frm.AiteKamokuRenban
                        ElseIf frm.AiteKamokuRenban = -1 Then
                            '自科目のみが指定された
                            AiteKamokuRenban = 0
                        End If
                    End If

                    ' The view is rebuilt from the merged data without moving focus, since focus
                    ' returns from the child dialog.
                    SetMappingView(False)
                End If
            End With
        End Using
    End Sub

    Private Sub SetFilter()
        ' A fresh dropdown is built on every call, with auto filter on and auto sort off, and
        ' attached to header cell (0,1). cboPayments_Leave detaches the old one before calling
        ' this.
        DropDownFilterObject = New GrapeCity.Win.ElTabelle.MHeaderDropDown()
        DropDownFilterObject.EnableAutoFilter = True
        DropDownFilterObject.EnableAutoSort = False
        DropDownFilterObject.BasePosition = New GrapeCity.Win.ElTabelle.TPosition(0, 0)

        dgdMapping.ColumnHeaders(0, 1).DropDown = DropDownFilterObject
    End Sub
    ''' <summary>
    ''' Carries a counterpart to be pre-registered. ShowAiteKamokuMapping reads -1 in HojoNaibuID,
    ''' BumonNaibuID and KazeiKbn, and an empty string in the text fields, as "store null".
    ''' </summary>
    Public Class AiteKamokuData
        Public Property KamokuNaibuID As Integer
        Public Property HojoNaibuID As Integer
        Public Property BumonNaibuID As Integer
        Public Property InputKbn As String
        Public Property ZeiritsuKbn As String
        Public Property KazeiKbn As Integer
        Public Property SeikyuKbn As String
        Public Property Contents As String
        Public Property Tekiyo As String
        Public Property TokureiName As String
        Public Property ReceiptYoso As String
        Public Property AiteKamokuName As String
        Public Property AiteHojoName As String
        Public Property AiteBumonName As String
    End Class
#End Region

End Class
