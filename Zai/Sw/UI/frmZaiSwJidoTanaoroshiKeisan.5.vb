' Confirms the automatically calculated inventory journal slips shown as two grid rows, one
' processing month at a time. Row 0 is the month-start slip and row 1 the month-end slip; this
' mapping is shared by confirmation, validation and Tab handling. On confirm, each row's amount is
' tested against the zero and negative amount settings, the rows that pass are validated, and each
' slip that exists is saved through TanaoroshiKeisanLogic. Saving flags the balance for
' recalculation and, in multi-user mode, notifies other connected users. The form then closes at
' the last month, or moves to the next month and reloads dispData. The rest opens child dialogs
' that share a holder, fixes up the memo text, and answers the amount and new-row checks.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwJidoTanaoroshiKeisan
    Inherits frmZaiFwFormBase '親画面クラスをこのクラスに適用

#Region "定数・変数"

#End Region

#Region "確定ボタン"
    ''' <summary>
    ''' 確定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AffirmationClick()

        '全セルのError解除
        AllCellClearError()

        ' An empty code means the row passed; any other value is a message code to show.
        Dim errCd As String = ""
        '入力チェック
        Dim errCnt As Integer = 0
        ' errCnt is never changed, so the scan starts at row 0. Rows whose amount fails the zero
        ' or negative setting are skipped rather than validated. The first error stops the whole
        ' confirm before anything is saved.
        For i = errCnt To dgdShohinTanaoroshiKeisan.MaxMRows - 1
            If CheckTanaoroshiKingakuInput(NullReplace.NDec(dgdShohinTanaoroshiKeisan(i, ColTanaoroshiKingaku).Value)) Then
                errCd = ErrorCheck(i)
                If errCd.Length <> 0 Then
                    '入力チェックエラー時
                    UIUtil.ShowMessage(Me.UserContext, errCd, "", "", "", "", "", "")
                    dgdShohinTanaoroshiKeisan.Focus()
                    Exit Sub
                End If
            End If
        Next

        ' Set when either slip is saved, so other users are notified at most once per confirm.
        Dim isSaved As Boolean = False
        '月初データシート保存
        If dispData.GesshoDispState <> ZaiSwConst.DispState.DenpyoNothing Then
            Dim saved As Boolean = False
            ' The slip to save is built by GetSheetDenpyo from grid row 0 and the stored
            ' month-start slip row.
            Dim value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = GetSheetDenpyo(0, dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0))
            ' The last argument passes whether the amount meets the zero and negative settings.
            ' The save logic gets that result instead of the row being skipped.
            saved = TanaoroshiKeisanLogic.SaveShiwakeDenpyo(Me.UserContext, value, shoriTsukisu, dispData.GesshoDispState, CheckTanaoroshiKingakuInput(value.Kingaku))
            If saved Then
                '残高処理へ行く時に算出するように
                zandakaCalcFlg = True
                ' The two slips are saved independently, so the month-end slip is still attempted
                ' whatever happened here.
                isSaved = True
            End If
        End If

        '月末データシート保存
        If dispData.GetsumatsuDispState <> ZaiSwConst.DispState.DenpyoNothing Then
            Dim saved As Boolean = False
            ' Same as the month-start save, but it uses grid row 1 and the month-end slip and
            ' state.
            Dim value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = GetSheetDenpyo(1, dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0))
            saved = TanaoroshiKeisanLogic.SaveShiwakeDenpyo(Me.UserContext, value, shoriTsukisu, dispData.GetsumatsuDispState, CheckTanaoroshiKingakuInput(value.Kingaku))
            If saved Then
                '残高処理へ行く時に算出するように
                zandakaCalcFlg = True
                isSaved = True
            End If
        End If

        '更新された場合かつ複数ユーザー接続の場合は接続ユーザーに同期を行う
        If isSaved AndAlso ZaiFwUIUtil.IsMultiUserEnable Then
            ' Sends a balance update so that other connected sessions pick up the change.
            Dim commonLogic As New ZaiFwCommonLogicGW()
            commonLogic.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.Zandaka, "", "", Nothing, Nothing)
        End If

        '終了月数分行った場合に終了
        If toShoriTsukisu = shoriTsukisu Then
            '画面を閉じる
            Me.Close()
        Else
            '画面の値を初期状態に戻す

            'シートの再描画を停止
            dgdShohinTanaoroshiKeisan.Redraw = False

            '処理月数のプラス
            shoriTsukisu += 1

            'データの取得
            logicData.ZandakaPopup = dispData.ZandakaPopup
            ' dispData is replaced as a whole for the new month. ZandakaPopup is copied into
            ' logicData just before this, so the current value carries into the fetch.
            dispData = TanaoroshiKeisanLogic.GetDispData(Me.UserContext, logicData, shoriTsukisu)
            '初期表示の設定
            SetControl()

            ' The snapshots are taken after SetControl, so they hold the freshly loaded slips for
            ' the new month, not anything the user has typed.
            defaultGesshoShiwake = CType(dispData.GesshoShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData)
            defaultGetsumatsuShiwake = CType(dispData.GetsumatsuShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData)

            'シートの再描画
            dgdShohinTanaoroshiKeisan.Redraw = True

        End If

    End Sub
#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>メッセージコード</returns>
    ''' <remarks></remarks>
    Private Function ErrorCheck(ByVal rowIndex As Integer) As String

        ' Stays empty when the row is valid or has no slip.
        Dim result As String = ""

        '対象データシートの判定
        Dim dispState As Integer = 0
        Dim dcVal As VZaiShiwakeDenpyoData = Nothing
        ' Only row 0 is the month-start slip. Any other index is treated as the month-end slip.
        If rowIndex = 0 Then
            dcVal = dispData.GesshoShiwakeDenpyo
            dispState = dispData.GesshoDispState
        Else
            dcVal = dispData.GetsumatsuShiwakeDenpyo
            dispState = dispData.GetsumatsuDispState
        End If

        If dispState = ZaiSwConst.DispState.DenpyoNothing Then
            ' A row with no slip has nothing to check.
            Return result
        End If

        'シートデータの取得
        Dim dsr As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow
        ' The check runs on the values from the grid merged by GetSheetDenpyo, not only on the
        ' stored slip.
        dsr = GetSheetDenpyo(rowIndex, dcVal.V_ZaiShiwakeDenpyo(0))

        '伝票番号がない場合エラー
        If dsr.DenpyoNumber = 0 Then
            ' A missing slip number is marked on column 1. The cell is made active and given a red
            ' border so the user lands on it.
            Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 1, 0)
            dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
            '赤枠設定
            dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
            Return ErrDenpyoNumberZero
        End If

        '免税事業者でない場合、課税のチェックをする
        If shohizeiSetting.GetShohizeiSetting(dsr.DenpyoDate).IsMenzei = False Then
            Dim kazeiKbnLogic As New ZaiFw2ShohizeiKbnLogicGW()
            Dim kazeiKbnErrCheckDataset As ZaiFw2ShiwakeKazeiKbnErrCheckInputData = GetShiwakeKazeiKbnErrCheckInputData(dsr, dispState)
            ' The checker returns an error code. Each handled code picks a grid cell to mark and a
            ' message to return.
            Dim kazeiKbnErrCode As Integer = kazeiKbnLogic.IsShiwakeKazeiKbnError2(Me.UserContext, kazeiKbnErrCheckDataset, cmmKomonsakiInfo, cmmKomonsakiEarlyShohizeiInfo, zaiBasicInfo)
            ' Codes 1/12, 2/13 and 11/14 mark columns 5, 6 and 7. Codes 22, 23 and 21/24 mark
            ' column 9 and the two Kashi columns. Any code not listed falls through and the row
            ' counts as valid.
            Select Case kazeiKbnErrCode
                Case 1, 12
                    '税入力区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 5, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiInputKbn
                Case 2, 13
                    '税率区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 6, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiZeirituKbn
                Case 11, 14
                    '課税区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 7, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiKazeiKbn
                Case 22
                    '税入力区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 9, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiInputKbn
                Case 23
                    '税率区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ColIndexKashiZeiritsuKbn, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiZeirituKbn
                Case 21, 24
                    '課税区分が正しくない場合エラー
                    Dim cellPos As New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ColIndexKashiKazeiKbn, 1)
                    dgdShohinTanaoroshiKeisan.ActivePosition = cellPos
                    '赤枠設定
                    dgdShohinTanaoroshiKeisan.Controller.SetCellError(cellPos)
                    Return ErrSyohizeiKazeiKbn

            End Select
        End If

        'エラーがなければ空文字を返す
        Return result
    End Function

    ''' <summary>
    ''' 課税区分入力チェック用データの取得
    ''' </summary>
    ''' <param name="value">取得したデータ</param>
    ''' <returns>課税区分入力チェック用データ</returns>
    ''' <remarks></remarks>
    Private Function GetShiwakeKazeiKbnErrCheckInputData(ByVal value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, ByVal dispState As Integer) As ZaiFw2ShiwakeKazeiKbnErrCheckInputData
        ' Builds a one-row slip dataset in the shape the tax classification checker expects. It
        ' also attaches the tax classification, settings and tax rate data already held in
        ' logicData.
        Dim result As New ZaiFw2ShiwakeKazeiKbnErrCheckInputData()

        '課税区分関連データの設定
        result.KazeiKbnDs = Me.logicData.KazeiKbn
        result.KazeiKbnSetteiDs = Me.logicData.KazeiKbnSettei
        result.CShiwakeDs = New ZaiShiwakeDenpyoData()

        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim jimushoID As String = ""
        Dim naibuID As Integer = 0
        Dim SerialNumber As Integer = 0
        Dim kessanKbn As String = ""
        Dim naibuTorihikiKbn As Boolean = False
        Dim NInputSortNumber As Object = DBNull.Value
        Dim NKariHojoNaibuID As Integer = 0
        Dim NKariBumonNaibuID As Object = DBNull.Value
        Dim NKashiHojoNaibuID As Integer = 0
        Dim NKashiBumonNaibuID As Object = DBNull.Value
        Dim NKakuninMarkNaibuID As Object = DBNull.Value
        Dim NInputStyleKbn As Object = DBNull.Value
        Dim NModeKbn As Object = DBNull.Value

        ' A state of 0 takes the ids and flags from the user context and fixed defaults. Any other
        ' state copies them from the slip row itself.
        If dispState = 0 Then
            jimushoID = Me.UserContext.JimushoID
            naibuID = Me.UserContext.Komonsaki.NaibuID
            SerialNumber = 0

            If shoriTsukisu = ColIndexHasseiKbn Then
                kessanKbn = "2"
            Else
                kessanKbn = "0"
            End If

            naibuTorihikiKbn = False
            NInputSortNumber = DBNull.Value
            NKariHojoNaibuID = 0
            NKariBumonNaibuID = DBNull.Value
            NKashiHojoNaibuID = 0
            NKashiBumonNaibuID = DBNull.Value
            NKakuninMarkNaibuID = DBNull.Value
            NInputStyleKbn = "0"
            NModeKbn = "0"
        Else
            ' The slip number, date, accounts, tax fields, amount and memo are always taken from
            ' the row, whatever the state.
            jimushoID = value.JimushoID
            naibuID = value.NaibuID
            SerialNumber = value.SerialNumber
            kessanKbn = value.KessanKbn
            naibuTorihikiKbn = value.NaibuTorihikiKbn
            NInputSortNumber = value.NInputSortNumber

            NKariHojoNaibuID = value.KariHojoNaibuID
            NKariBumonNaibuID = value.NKariBumonNaibuID

            NKashiHojoNaibuID = value.KashiHojoNaibuID
            NKashiBumonNaibuID = value.NKashiBumonNaibuID

            NKakuninMarkNaibuID = value.NKakuninMarkNaibuID
            NInputStyleKbn = value.NInputStyleKbn
            NModeKbn = value.NModeKbn
        End If


        ' The row is created from the new dataset's own table, so it is only valid for adding to
        ' that table.
        row = result.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        row.JimushoID = jimushoID
        row.NaibuID = naibuID
        row.SerialNumber = SerialNumber
        row.DeleteKbn = False
        row.KessanKbn = kessanKbn
        row.NaibuTorihikiKbn = naibuTorihikiKbn
        row.NInputSortNumber = NInputSortNumber
        row.DenpyoNumber = value.DenpyoNumber
        ' Kariに関するデータ取得
        row.DenpyoDate = value.DenpyoDate
        row.KariKamokuNaibuID = value.KariKamokuNaibuID
        row.KariHojoNaibuID = NKariHojoNaibuID
        row.NKariBumonNaibuID = NKariBumonNaibuID
        row.NKariInputKbn = value.NKariInputKbn
        row.NKariZeiritsuKbn = value.NKariZeiritsuKbn
        row.NKariKazeiKbn = value.NKariKazeiKbn
        row.NKariSeikyuKbn = value.NKariSeikyuKbn
        ' Kashiに関するデータ取得
        row.KashiKamokuNaibuID = value.KashiKamokuNaibuID
        row.KashiHojoNaibuID = NKashiHojoNaibuID
        row.NKashiBumonNaibuID = NKashiBumonNaibuID
        row.NKashiInputKbn = value.NKashiInputKbn
        row.NKashiZeiritsuKbn = value.NKashiZeiritsuKbn
        row.NKashiKazeiKbn = value.NKashiKazeiKbn
        row.NKashiSeikyuKbn = value.NKashiSeikyuKbn

        row.NKingaku = value.Kingaku
        row.NTekiyo = value.Tekiyo
        row.NKakuninMarkNaibuID = NKakuninMarkNaibuID
        row.NInputStyleKbn = NInputStyleKbn
        row.NModeKbn = NModeKbn

        result.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        ' Accepting changes leaves the row in the Unchanged state, so the checker sees it as
        ' existing data rather than an addition.
        CType(result.CShiwakeDs.M_ZaiShiwakeDenpyo, ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoDataTable).AcceptChanges()

        result.ZeiritsuDs = Me.logicData.Zeiritsu
        result.UseBeforeTermNewTax = -1
        result.ShoriKbn = 0

        'データのセット
        Return result
    End Function

#End Region

#Region "ProcessDialogKey"
    ''' <summary>
    ''' Enter処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Keys are handled here only while the confirm button has focus. Everywhere else they go
        ' to the base form.
        Dim handled As Boolean = False

        'Tabが押された場合
        If Me.ActiveControl Is btnBaseAffirmation Then
            ' Tab wraps forward to column 1 of the first slip row that exists, trying month-start
            ' first.
            If keyData = Keys.Tab Then
                Dim index As Integer = -1
                If dispData.GesshoDispState <> ZaiSwConst.DispState.DenpyoNothing Then
                    index = 0
                ElseIf dispData.GetsumatsuDispState <> ZaiSwConst.DispState.DenpyoNothing Then
                    index = 1
                End If
                If index <> -1 Then
                    dgdShohinTanaoroshiKeisan.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(index, 1, 0)
                    dgdShohinTanaoroshiKeisan.Focus()
                End If
                ' The key is consumed even when neither slip exists, so focus then stays on the
                ' button.
                handled = True
            ElseIf keyData = (Keys.Shift Or Keys.Tab) Then
                '逆順
                Dim index As Integer = -1
                ' Shift+Tab goes backward to the amount column of the last slip row that exists,
                ' trying month-end first.
                If dispData.GetsumatsuDispState <> ZaiSwConst.DispState.DenpyoNothing Then
                    index = 1
                ElseIf dispData.GesshoDispState <> ZaiSwConst.DispState.DenpyoNothing Then
                    index = 0
                End If
                If index <> -1 Then
                    dgdShohinTanaoroshiKeisan.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(index, ColIndexTanaoroshiKingaku, 0)
                    dgdShohinTanaoroshiKeisan.Focus()
                End If
                handled = True
            Else
                handled = MyBase.ProcessDialogKey(keyData)
            End If
        Else
            handled = MyBase.ProcessDialogKey(keyData)
        End If
        Return handled
    End Function
#End Region

#Region "他画面呼び出し"
    ''' <summary>
    ''' 画面起動処理
    ''' </summary>
    ''' <param name="holder"></param>
    ''' <remarks></remarks>
    Private Function OpenFrmZaiSwJidoTanaoroshiTsukiShitei(ByVal holder As ZaiSwJidoTanaoroshiKeisanHolder) As DialogResult

        Dim result As DialogResult = DialogResult.None

        '画面を表示する
        Using frm As New frmZaiSwJidoTanaoroshiTsukiShitei()
            ' The holder is handed to the child dialog. The Using block disposes the dialog after
            ' it closes.
            result = FormController.Instance.ShowDialog(frm, Me, holder)
        End Using

        Return result

    End Function

    ''' <summary>
    ''' 画面起動処理
    ''' </summary>
    ''' <param name="holder"></param>
    ''' <remarks></remarks>
    Private Function OpenFrmZaiSwGenkaHiritsuShitei(ByVal holder As ZaiSwJidoTanaoroshiKeisanHolder) As DialogResult
        '更新されない限りはFalseにしておく（Trueは上位フォームで実施）
        Dim result As DialogResult = DialogResult.None
        ' Unlike the month selection dialog, this one clears IsUpdate before opening, so the flag
        ' reflects only this dialog's outcome.
        holder.IsUpdate = False

        '画面を表示する
        Using frm As New frmZaiSwGenkaHiritsuShitei()
            result = FormController.Instance.ShowDialog(frm, Me, holder)
        End Using

        Return result
    End Function

    ''' <summary>
    ''' 商品類売上科目コード指定画面表示
    ''' </summary>
    ''' <param name="holder"></param>
    ''' <remarks></remarks>
    Private Function OpenFrmZaiSwShohinUriageKamokuCode(ByVal holder As ZaiSwJidoTanaoroshiKeisanHolder) As DialogResult
        '更新されない限りはFalseにしておく（Trueは上位フォームで実施）
        Dim result As DialogResult = DialogResult.None
        ' IsUpdate is cleared before the dialog opens, as in the cost ratio dialog.
        holder.IsUpdate = False

        '画面を表示する
        Using frm As New frmZaiSwShohinUriageKamokuCode
            result = FormController.Instance.ShowDialog(frm, Me, holder)
        End Using

        Return result
    End Function

#End Region

    ''' <summary>
    ''' 摘要文字列の整形を行う
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetTekiyoString(ByVal rowIndex As Integer)
        '「月・」となっている箇所を「月」と全角スペースに直す
        Dim tekiyo As String = NullReplace.NStr(dgdShohinTanaoroshiKeisan(rowIndex, ColTekiyo).Value)
        ' Only a memo that is not Nothing is examined.
        If tekiyo IsNot Nothing Then
            ' The test works on Shift_JIS bytes, where a full-width character takes two bytes. For
            ' example, "月・" is four bytes.
            Dim byteArray As Byte() = Encoding.GetEncoding("Shift_JIS").GetBytes(tekiyo)
            Dim checkByte As Boolean = False
            ' Text shorter than 6 bytes cannot hold the pattern, so checkByte stays False.
            If byteArray.Length >= 6 Then
                checkByte = Not Strings.HasCheckFullFront(byteArray, 3)
            End If

            If checkByte Then
                ' The match uses byte positions, while the edit below uses character index 3. The
                ' character there is replaced by a full-width space.
                Dim targetWord As String = Strings.MidB(tekiyo, 3, 4)
                If targetWord.Equals("月・") Then
                    tekiyo = tekiyo.Remove(3, 1)
                    tekiyo = tekiyo.Insert(3, "　")
                    ' The cell is written back only when the pattern is found, so other memos are
                    ' left as they are.
                    dgdShohinTanaoroshiKeisan(rowIndex, ColTekiyo).Value = tekiyo
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 商品売上科目が新規作成されているかチェック
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShohinUriageCreateCheck(ByVal value As CZaiShohinUriageKamokuData) As Boolean
        ' Every row is scanned without stopping early. An empty table returns False.
        Dim result As Boolean = False

        For i As Integer = 0 To value.C_ZaiShohinUriageKamoku.Count - 1
            ' A row counts as newly created only while it is still in the Added state, before its
            ' changes are accepted.
            If CType(value.C_ZaiShohinUriageKamoku(i), DataRow).RowState = DataRowState.Added Then
                result = True
            End If
        Next
        Return result

    End Function

    ''' <summary>
    ''' 残高の金額値が０であれば残高を作成しない
    ''' </summary>
    ''' <param name="targetKingaku"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckTanaoroshiKingakuInput(ByVal targetKingaku As Decimal) As Boolean
        '金額が0かつ「0円入力しない」設定の場合は残高を作成しない
        If targetKingaku = 0 _
            AndAlso logicData.ShiwakeKingakuInput.ShiwakeKingakuZeroInputKbn = False Then
            ' For example, an amount of 0 returns False unless zero entry is allowed. In that case
            ' no balance is created and the row is not validated on confirm.
            Return False

            '金額がマイナスかつ「マイナスを残高に登録しない」設定の場合は残高を作成しない
        ElseIf targetKingaku < 0 AndAlso logicData.ShiwakeKingakuInput.ShiwakeKingakuMinusInputKbn = False Then
            ' For example, -500 returns False when negative amounts are not allowed, and True when
            ' they are.
            Return False
        End If
        ' Positive amounts always pass. So do zero and negative amounts when their setting allows
        ' them.
        Return True
    End Function


End Class
