' Drives part of the entry form for Furikae slips: it picks the next stop among each side's
' consumption-tax controls, filters FurikaeKeyView, and refills and colours the page of
' dgdDenpyoList that the vsbDenpyoIchiran scrollbar points at. It also sets the scrollbar range
' and puts initial focus on the first enabled input. ChangeImplantGuideArea sets
' UseImplantGuideArea and then calls ReBindShiwakeDenpyo(True), which reads that flag.
' ReBindShiwakeDenpyo calls SetScrollMaxValue before it computes the page bounds. The whole file
' relies on one convention: vsbDenpyoIchiran.Value is the index in FurikaeData.C_ZaiFurikaeInfo of
' the first grid row.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Sw.ServiceGateway
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Framework
Imports System.Collections.ObjectModel

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "コントロール"

#End Region

#Region "変数"

#End Region

#Region "消費税区分チェック"

    ''' <summary>
    ''' 次の遷移先コントロールを取得する
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <returns></returns>
    ''' <history>
    ''' 2017.05.11 新規作成
    ''' </history>
    ''' <remarks></remarks>
    Private Function GetNextShohizei(ByVal sender As System.Object) As Control
        ' The fallback target depends on the side: a Kari sender falls back to uclKariSeikyuKbn,
        ' and anything else falls back to uclKashiSeikyuKbn. So a sender that belongs to neither
        ' chain goes through the Kashi branch, matches nothing and gets uclKashiSeikyuKbn.
        Dim isKariControl As Boolean = False
        Dim ctl As Control = uclKashiSeikyuKbn
        Dim Tekiyo As Boolean = True

        If sender Is uclKariInputKbn OrElse sender Is uclKariZeiritsuKbn OrElse sender Is uclKariKazeiKbn Then
            isKariControl = True
            ctl = uclKariSeikyuKbn
        End If
        ' Tekiyo is False only in Edit mode when the sender is not a ZaiFwSwInputKbnTextEditor.
        ' Every IsShohizeiTabStop call below receives it.
        If Not (TypeOf (sender) Is ZaiFwSwInputKbnTextEditor) AndAlso _
           CurrentInputAreaMode = InputAreaMode.Edit Then
            Tekiyo = False
        End If
        ' Each side has the chain InputKbn, ZeiritsuKbn, KazeiKbn, SeikyuKbn. Each check tests
        ' whether a later control is a tab stop but returns the control just before it. Example:
        ' sender uclKariInputKbn, ZeiritsuKbn not a stop, KazeiKbn a stop; the result is
        ' uclKariZeiritsuKbn with tabStopShohizeiKbn set to True.
        If isKariControl Then
            If sender Is uclKariInputKbn AndAlso IsShohizeiTabStop(uclKariZeiritsuKbn, Tekiyo) Then
                tabStopShohizeiKbn = True
                Return uclKariInputKbn
            End If
            If sender Is uclKariInputKbn OrElse sender Is uclKariZeiritsuKbn Then
                If IsShohizeiTabStop(uclKariKazeiKbn, Tekiyo) Then
                    tabStopShohizeiKbn = True
                    Return uclKariZeiritsuKbn
                End If
            End If
            If sender Is uclKariInputKbn OrElse sender Is uclKariZeiritsuKbn OrElse sender Is uclKariKazeiKbn Then
                If IsShohizeiTabStop(uclKariSeikyuKbn, Tekiyo) Then
                    tabStopShohizeiKbn = True
                    Return uclKariKazeiKbn
                End If
            End If
        Else
            ' The Kashi chain mirrors the Kari checks, using the uclKashi controls.
            If sender Is uclKashiInputKbn AndAlso IsShohizeiTabStop(uclKashiZeiritsuKbn, Tekiyo) Then
                tabStopShohizeiKbn = True
                Return uclKashiInputKbn
            End If
            If sender Is uclKashiInputKbn OrElse sender Is uclKashiZeiritsuKbn Then
                If IsShohizeiTabStop(uclKashiKazeiKbn, Tekiyo) Then
                    tabStopShohizeiKbn = True
                    Return uclKashiZeiritsuKbn
                End If
            End If
            If sender Is uclKashiInputKbn OrElse sender Is uclKashiZeiritsuKbn OrElse sender Is uclKashiKazeiKbn Then
                If IsShohizeiTabStop(uclKashiSeikyuKbn, Tekiyo) Then
                    tabStopShohizeiKbn = True
                    Return uclKashiKazeiKbn
                End If
            End If
        End If
        ' No later control in the chain is a tab stop, so the flag is cleared and the side's
        ' SeikyuKbn control chosen at the start is returned.
        tabStopShohizeiKbn = False
        Return ctl
    End Function
#End Region

#Region " 電票再表示処理 "

    ''' <summary>
    ''' 電票一覧の表示データを再構築する
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.12.12 月期間指定入力に伴う年度またぎの対応
    ''' </history>
    Private Sub FilterFurikaeKeyView(Optional ByVal isLockIndex As Boolean = False)

        ' Deleted slips are dropped from the view unless the basic info row 0 says deleted slips
        ' are shown. This assumes M_ZaiBasicInfo has at least one row.
        Dim filter As StringBuilder = CreateFilter()
        If Not BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
            filter.Append(" AND DeleteKbn = False")
        End If

        FurikaeKeyView.RowFilter = filter.ToString()

        If Not isLockIndex Then
            ' Without isLockIndex, the index moves to the end of the filtered view. For example, 5
            ' visible keys give 5, which then steps back to 4 (the last key) unless
            ' IsSelectedNoKakuteiTsuki returns True. An empty view leaves the index at 0.
            CurrentKeyIndex = FurikaeKeyView.Count

            If IsSelectedNoKakuteiTsuki() = False Then
                If CurrentKeyIndex > 0 Then
                    CurrentKeyIndex -= 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 電票取得用フィルタ作成
    ''' </summary>
    ''' <returns>取得用フィルタ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.12.12 自由入力に伴う年度またぎの対応
    ''' </history>
    Private Function CreateFilter() As StringBuilder
        ' The DenpyoDate bounds cover whole days, from midnight of the from date to 23:59:59 of
        ' the to date, written as quoted yyyy/MM/dd strings inside the RowFilter expression.
        Dim filter As New StringBuilder(String.Format("'{0}' <= DenpyoDate AND DenpyoDate <= '{1}'",
       GetGetsujiSelectorFromDate().ToString("yyyy/MM/dd 00:00:00"),
       GetGetsujiSelectorToDate().ToString("yyyy/MM/dd 23:59:59")))
        ' The combo item decides which KessanKbn codes pass. In each mode, a range of 13 to 13
        ' alone keeps only '2'. For Getsuji with button 13 selected and months 4 to 13, the filter
        ' adds '0', '1' and '2'. An unmatched combo item leaves only the date condition.
        If GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) Then
            If GetsujiSelector1.Button13SelectState = False Then
                filter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
            Else
                If FromTsukiEx = 13 AndAlso ToTsukiEx = 13 Then
                    filter.Append(" AND KessanKbn = '2'")
                Else
                    filter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
                End If
            End If
        ElseIf GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) Then
            ' GetsujiKessan mode always allows '1' and adds '2' only while button 13 is selected.
            If GetsujiSelector1.Button13SelectState = False Then
                filter.Append(" AND KessanKbn = '1'")
            Else
                If FromTsukiEx = 13 AndAlso ToTsukiEx = 13 Then
                    filter.Append(" AND KessanKbn = '2'")
                Else
                    filter.Append(" AND (KessanKbn = '1' OR KessanKbn = '2')")
                End If
            End If
        ElseIf GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringNenji) Then
            ' Nenji mode ignores Button13SelectState and checks only whether both month bounds are
            ' 13.
            If FromTsukiEx = 13 AndAlso ToTsukiEx = 13 Then
                filter.Append(" AND KessanKbn = '2'")
            Else
                filter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
            End If
        End If
        Return filter

    End Function

    ''' <summary>
    ''' 一覧再表示（主軸入力用）
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.07.01 16783 一覧再表示区分が「2:有り」の時の種別1に色を付けた処理を「月次決算コントロール区分」から「実際の伝票の科目の設定」から取得するように処理を変更
    ''' 2019.07.29 16998 一覧の再表示を行った後にガイドエリアから単一の電票の首実を実行すると首実区分のエラーが発生する対応
    ''' </history>
    Protected Overrides Sub ReBindShiwakeDenpyo(Optional ByVal isChangeGuide As Boolean = False)
        ' When rebinding is disabled the grid is left untouched, including its scroll position and
        ' highlight.
        If Not IsReBindEnable Then
            Exit Sub
        End If

        'テキスト欄クリア（摘要欄以外）
        Me.DisplayTekiyoLabel(String.Empty, 0, 0, -1)

        'おそらくマルチフィールドの一覧で出てくるフォーカスエフェクトの描画処理を停止する。
        'これを実行しないと一覧再表示のたびに背景色が白くちらつく。
        '10回に1回位でちらつくのでどのタイミングだ。
        Dim myRedraw As Boolean

        ' The original Redraw state is kept so that only a caller who had drawing on gets it
        ' turned back on at the end. Nested calls, such as the one from ChangeImplantGuideArea,
        ' leave drawing off.
        myRedraw = dgdDenpyoList.Redraw
        If myRedraw = True Then
            dgdDenpyoList.Redraw = False
        End If

        Dim lastMeisaiID As Integer = 0

        If isChangeGuide Then
            'ガイドエリアの追加が行われた場合
            For rowIndex As Integer = dgdDenpyoList.MaxMRows - 1 To 0 Step -1
                ' The grid is scanned from the bottom up for the last row whose first cell is
                ' filled. That cell's number is taken as the MeisaiID of the last slip shown
                ' before the refresh.
                If Not (dgdDenpyoList(rowIndex, 0, 0).Text.Equals(String.Empty)) Then
                    lastMeisaiID = NullReplace.NInt(dgdDenpyoList(rowIndex, 0, 0).Text)
                    Exit For
                End If
            Next

            ' This fallback applies when no shown row has a MeisaiID but the list is scrolled to a
            ' non-zero maximum. In that case it anchors on the last slip in FurikaeData.
            If lastMeisaiID = 0 AndAlso vsbDenpyoIchiran.Maximum > 0 _
             AndAlso vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum _
             AndAlso FurikaeData.C_ZaiFurikaeInfo.Count > 0 Then
                '20130904追加項目表示一覧用の表示部分がクリアされてしまったため再表示
                lastMeisaiID = FurikaeData.C_ZaiFurikaeInfo.Item(FurikaeData.C_ZaiFurikaeInfo.Count - 1).MeisaiID
            End If
        End If

        dgdDenpyoList.Controller.ClearData()
        Dim CurrentEndRowIndex As Integer

        Dim listDispRowCount As Integer = GetDispRowCount()

        'スクロールバーMaxValue設定処理呼び出し
        SetScrollMaxValue()

        'thisルーチン内で使用する予定の変数を事前に条件に応じて設定
        If FurikaeData.C_ZaiFurikaeInfo.Count < listDispRowCount Then      '一覧行数＞電票データの件数の場合
            ' When there are fewer slips than grid rows, the page runs from the scroll value
            ' through the last slip. SetScrollMaxValue has already forced the maximum to 0 here.
            CurrentEndRowIndex = FurikaeData.C_ZaiFurikaeInfo.Count - 1
        Else
            ' After a guide change, the page is rebuilt so that the previously last shown slip,
            ' whose MeisaiID is treated as a 1-based position, is again the last row.
            If isChangeGuide Then
                'ガイドエリアの追加直後の場合
                CurrentEndRowIndex = lastMeisaiID - 1
                ' For example, with 10 rows and a last MeisaiID of 6, the list scrolls to 0.
                ' Without the guide area, the end index widens to 9 to fill the page.
                If (lastMeisaiID - listDispRowCount) < 0 Then

                    '最終伝票行が再表示前にガイドエリアの右端にあった場合
                    If Not UseImplantGuideArea Then
                        CurrentEndRowIndex = listDispRowCount - 1
                    End If
                    'ガイドエリアの右端から伝票一覧の左端にスクロールする
                    vsbDenpyoIchiran.Value = 0
                ElseIf Not UseImplantGuideArea AndAlso lastMeisaiID = CurrentDenpyoIndex Then
                    'ガイドエリアの追加前にすでにガイドで表示されている場合
                    'ガイドエリアの右端を一覧表示の右端にあわせる
                    vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum
                Else
                    'その他の場合、ガイドエリアの追加前と同じようにスクロールする
                    vsbDenpyoIchiran.Value = lastMeisaiID - listDispRowCount
                End If
            Else
                ' In a normal refresh the page is the scroll value plus the display row count. For
                ' example, a value of 15 with 10 rows covers slips 15 to 24.
                CurrentEndRowIndex = vsbDenpyoIchiran.Value + listDispRowCount - 1
            End If
        End If

        ' outputData holds copies of only the slips for the visible page, and the grid binds to
        ' that copy instead of to FurikaeData.
        Dim outputData = New CZaiFurikaeInfoData

        '年月日からNengappi型を作成する
        Dim denpyoDateNengappi As DateTime = GetDenpyoDateNenGappi(Convert.ToInt32(txtTsuki.CalculateValue), Convert.ToInt32(txtDay.CalculateValue))

        ' These working variables are reused across rows in the loop below.
        Dim additionalInfoResult As AdditionalInfoResult
        Dim objShiwakeRow As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim splitString() As String
        If (FurikaeData.C_ZaiFurikaeInfo.Count = 0) Then
            vsbDenpyoIchiran.Maximum = 0
            dgdDenpyoList.DataSource = outputData.C_ZaiFurikaeInfo
            '   FELIOではMaxMRowsを設定しないと見出しが消えてしまうため下記設定を追加(10/06/01)
            dgdDenpyoList.MaxMRows = listDispRowCount
            ' With no slips the grid still gets listDispRowCount empty rows, and InitCell runs
            ' after the bind just as in the filled case.
            dgdDenpyoList.Controller.InitCell()
        Else
            For rowIndex As Integer = vsbDenpyoIchiran.Value To CurrentEndRowIndex

                ' The range check skips indexes past the data. These occur when the page extends
                ' beyond the last slip, for example the extra row SetScrollMaxValue allows when
                ' CurrentDenpyoIndex is at or after the end.
                If rowIndex < FurikaeData.C_ZaiFurikaeInfo.Count Then
                    outputData.C_ZaiFurikaeInfo.ImportRow(FurikaeData.C_ZaiFurikaeInfo.Item(rowIndex))
                End If

            Next

            'バインド処理
            dgdDenpyoList.DataSource = outputData.C_ZaiFurikaeInfo
            ' MaxMRows only grows here, so the grid always has at least a full page of rows.
            If (dgdDenpyoList.MaxMRows < listDispRowCount) Then
                dgdDenpyoList.MaxMRows = listDispRowCount
            End If
            dgdDenpyoList.Controller.InitCell()

            ' The loop covers every grid row, not just the slips copied into outputData, so the
            ' tax-column clearing below also reaches blank rows.
            For rowIndex As Integer = 0 To dgdDenpyoList.MaxMRows - 1

                ' Nothing gives an empty Color. These two values become the base colour for the
                ' Key12 and Key29 cells unless the side is marked deleted.
                Dim deleteKarikataBackColor As Color = Nothing
                Dim deleteKashikataBackColor As Color = Nothing

                ' Deletion colouring is skipped entirely when IsDeleteFurikaeDenpyo returns True.
                If Not (IsDeleteFurikaeDenpyo()) AndAlso rowIndex < outputData.C_ZaiFurikaeInfo.Count Then

                    '仮消し電票の色を設定
                    If outputData.C_ZaiFurikaeInfo.Item(rowIndex).KariDeleteKbn Then

                        ' The first cell of the row is coloured only when TanitsuFukugoKbn is 0.
                        ' The Kari columns 1 through KarikataEndColumn are always coloured, across
                        ' all three sub-rows.
                        If outputData.C_ZaiFurikaeInfo.Item(rowIndex).TanitsuFukugoKbn = 0 Then
                            dgdDenpyoList.Controller.SetCellBackColor(New MPosition(rowIndex, 0, 0), DeleteBackColor)
                            If (isFormColorChange) Then
                                dgdDenpyoList.Controller.SetCellForeColor(New MPosition(rowIndex, 0, 0), formForeColor)
                            End If
                        End If

                        For columnIndex As Integer = 1 To KarikataEndColumn
                            For rowIndex2 As Integer = 0 To 2
                                dgdDenpyoList.Controller.SetCellBackColor(New MPosition(rowIndex, columnIndex, rowIndex2), DeleteBackColor)
                            Next
                        Next

                        ' The deletion colour is kept so the later Key12 colouring starts from it
                        ' instead of overwriting it with an empty colour.
                        deleteKarikataBackColor = DeleteBackColor

                    End If

                    If outputData.C_ZaiFurikaeInfo.Item(rowIndex).KashiDeleteKbn Then
                        ' The Kashi columns get the same treatment, from KashikataStartColumn
                        ' through KashikataEndColumn, sub-rows 0 to 2.
                        For columnIndex As Integer = KashikataStartColumn To KashikataEndColumn
                            For rowIndex2 As Integer = 0 To 2
                                dgdDenpyoList.Controller.SetCellBackColor(New MPosition(rowIndex, columnIndex, rowIndex2), DeleteBackColor)
                            Next
                        Next

                        deleteKashikataBackColor = DeleteBackColor

                    End If

                End If

                If rowIndex < outputData.C_ZaiFurikaeInfo.Count Then

                    ' Additional-info markers are set only when ShiwakeRowKbn is "1". The Kari
                    ' marker goes into Key15_1 as the integer value of the info type. The Kashi
                    ' marker goes into Key19_1, and only for rows whose TanitsuFukugoKbn is 1.
                    If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") Then
                        '借方データの設定
                        objShiwakeRow = GetShiwakeRowByKanriID(outputData.C_ZaiFurikaeInfo.Item(rowIndex).KariTanitsuUIKanriID)

                        If objShiwakeRow IsNot Nothing Then
                            additionalInfoResult = GetAdditionalInfoType(objShiwakeRow.SerialNumber)

                            If additionalInfoResult.InfoType <> AdditionalInfoType.None Then        '追加情報有り
                                dgdDenpyoList(rowIndex, "Key15_1").Value = CInt(additionalInfoResult.InfoType)
                            End If

                        End If

                        '貸方データの設定
                        If outputData.C_ZaiFurikaeInfo.Item(rowIndex).TanitsuFukugoKbn = 1 Then
                            objShiwakeRow = GetShiwakeRowByKanriID(outputData.C_ZaiFurikaeInfo.Item(rowIndex).KashiTanitsuUIKanriID)

                            If objShiwakeRow IsNot Nothing Then
                                additionalInfoResult = GetAdditionalInfoType(objShiwakeRow.SerialNumber)

                                If additionalInfoResult.InfoType <> AdditionalInfoType.None Then        '追加情報有り
                                    dgdDenpyoList(rowIndex, "Key19_1").Value = CInt(additionalInfoResult.InfoType)
                                End If
                            End If
                        End If

                    End If

                End If

                '消費税コントロールの表示制御　Start---------------------------------------------------------
                If Not IsUseShohizei(If(denpyoDateNengappi <> #1/1/1900#, denpyoDateNengappi, Nothing)) Then

                    '空文字列セット
                    dgdDenpyoList(rowIndex, "Key9").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key10").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key11").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key12").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key26").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key27").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key28").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key29").Value = Nothing

                    ' When IsUseShohizei is False for the date built from txtTsuki and txtDay, all
                    ' twelve tax cells are emptied on every grid row. Nothing is passed instead of
                    ' the date when it equals the literal compared in the condition.
                    dgdDenpyoList(rowIndex, "Key2").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key3").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key31").Value = Nothing
                    dgdDenpyoList(rowIndex, "Key32").Value = Nothing

                Else
                    '入力区分が税外の場合は空文字列セット
                    If InputKbnZeigaiText.Equals(dgdDenpyoList(rowIndex, "Key9").Text) Then
                        ' The input class cell is blanked when its text equals InputKbnZeigaiText.
                        ' Key26 gets the same check on the Kashi side.
                        dgdDenpyoList(rowIndex, "Key9").Value = Nothing
                    End If

                    '消費税区分[0:諸口以外]の場合、請求書区分を表示しない
                    Dim NextkazeiKbn As Integer = NullReplace.NInt(dgdDenpyoList(rowIndex, "Key11").Value)
                    ' NextkazeiKbn is read before Key11 is cleared, so GetSeikyuKbn still receives
                    ' the value, 0 in that case. A result of "2" then hides the Key12 cell.
                    If NextkazeiKbn = 0 Then
                        dgdDenpyoList(rowIndex, "Key11").Value = Nothing
                    End If
                    If "2".Equals(GetSeikyuKbn(NextkazeiKbn)) Then
                        dgdDenpyoList(rowIndex, "Key12").Value = Nothing
                    End If

                    If InputKbnZeigaiText.Equals(dgdDenpyoList(rowIndex, "Key26").Text) Then
                        dgdDenpyoList(rowIndex, "Key26").Value = Nothing
                    End If

                    '消費税区分[0:諸口以外]の場合、請求書区分を表示しない
                    NextkazeiKbn = NullReplace.NInt(dgdDenpyoList(rowIndex, "Key28").Value)
                    ' The Kashi side repeats the same rule, using Key28 for the value and Key29
                    ' for the hidden cell.
                    If NextkazeiKbn = 0 Then
                        dgdDenpyoList(rowIndex, "Key28").Value = Nothing
                    End If
                    If "2".Equals(GetSeikyuKbn(NextkazeiKbn)) Then
                        dgdDenpyoList(rowIndex, "Key29").Value = Nothing
                    End If

                    ' Reference colouring applies only to rows that hold a slip, and only when
                    ' ShiwakeColor is "0".
                    If rowIndex < outputData.C_ZaiFurikaeInfo.Count AndAlso ShiwakeInputBaseDataHolder.ShiwakeColor = "0" Then
                        '基準色評価
                        Dim seikyuKbnResultCollection As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, denpyoDateNengappi, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
                        ' The gateway list is fetched again for every row inside the loop. An
                        ' entry matches when its SeikyuKbn equals the row's NKariSeikyuKbn as
                        ' text.
                        Dim seikyuKbn As ZaiFwSeikyuKbnData = seikyuKbnResultCollection.FirstOrDefault(Function(c) c.SeikyuKbn = outputData.C_ZaiFurikaeInfo(rowIndex).NKariSeikyuKbn.ToString())
                        Dim cellBackColor As Color = deleteKarikataBackColor

                        If seikyuKbn IsNot Nothing Then
                            ' ControlKbn "1", "2" and "3" each map to their own fixed colour. Any
                            ' other value, or no matching entry, keeps the deletion colour or the
                            ' empty colour.
                            If seikyuKbn.ControlKbn = "1" Then
                                cellBackColor = Color.FromArgb(&HFFFFFF00)
                            ElseIf seikyuKbn.ControlKbn = "2" Then
                                cellBackColor = Color.FromArgb(&HFFFF8C00)
                            ElseIf seikyuKbn.ControlKbn = "3" Then
                                cellBackColor = Color.FromArgb(&HFF9ACD32)
                            End If
                        End If

                        dgdDenpyoList(rowIndex, "Key12").BackColor = cellBackColor

                        ' The Kashi side repeats the lookup with NKashiSeikyuKbn, starting from
                        ' the Kashi deletion colour, and paints Key29.
                        seikyuKbn = seikyuKbnResultCollection.FirstOrDefault(Function(c) c.SeikyuKbn = outputData.C_ZaiFurikaeInfo(rowIndex).NKashiSeikyuKbn.ToString())
                        cellBackColor = deleteKashikataBackColor

                        If seikyuKbn IsNot Nothing Then
                            If seikyuKbn.ControlKbn = "1" Then
                                cellBackColor = Color.FromArgb(&HFFFFFF00)
                            ElseIf seikyuKbn.ControlKbn = "2" Then
                                cellBackColor = Color.FromArgb(&HFFFF8C00)
                            ElseIf seikyuKbn.ControlKbn = "3" Then
                                cellBackColor = Color.FromArgb(&HFF9ACD32)
                            End If
                        End If

                        dgdDenpyoList(rowIndex, "Key29").BackColor = cellBackColor

                    End If

                End If

                If rowIndex < outputData.C_ZaiFurikaeInfo.Count Then
                    '摘要の折り返し
                    If Not (dgdDenpyoList(rowIndex, "Key13").Text.Equals(String.Empty)) Then
                        ' Strings.StringDivide is called with 2 and 36. When the second piece is
                        ' non-empty, the text is rewritten as two lines joined by CRLF. Text that
                        ' fits in one piece is left unchanged.
                        splitString = Strings.StringDivide(dgdDenpyoList(rowIndex, "Key13").Text, 2, 36)
                        If Not (splitString(1).Equals(String.Empty)) Then
                            dgdDenpyoList(rowIndex, "Key13").Text = splitString(0) + vbCrLf + splitString(1)
                        End If
                    End If

                    'コメントの折り返し
                    If Not (dgdDenpyoList(rowIndex, "Key17").Text.Equals(String.Empty)) Then
                        ' The Key17 text is wrapped the same way.
                        splitString = Strings.StringDivide(dgdDenpyoList(rowIndex, "Key17").Text, 2, 36)
                        If Not (splitString(1).Equals(String.Empty)) Then
                            dgdDenpyoList(rowIndex, "Key17").Text = splitString(0) + vbCrLf + splitString(1)
                        End If
                    End If
                End If

            Next
        End If

        'スクロール処理
        If Me.CurrentInputAreaMode <> InputAreaMode.Disabled Then
            '選択セルの設定
            Dim currentRowIndex As Integer = CurrentDenpyoIndex - vsbDenpyoIchiran.Value
            ' The current slip's grid row is its index minus the scroll value. For example,
            ' CurrentDenpyoIndex 18 with value 15 selects row 3. Outside the page, the focus
            ' colour is copied from row 0's Key4 cell, highlighting is turned off, and focus
            ' leaves the grid for pnlBaseList.
            If 0 <= currentRowIndex AndAlso currentRowIndex <= dgdDenpyoList.MaxMRows - 1 Then
                SelectActiveCell(currentRowIndex)
                dgdDenpyoList.KeepHighlighted = True
            Else
                '20101116 伝票を表示しないようにした場合エラーが出てしまうため修正
                If 0 < dgdDenpyoList.MaxMRows Then
                    dgdDenpyoList.FocusBackColor = dgdDenpyoList(0, "Key4").BackColor
                End If
                dgdDenpyoList.KeepHighlighted = False
                If Me.ActiveControl Is dgdDenpyoList Then
                    Me.ActiveControl = pnlBaseList
                End If
            End If

        End If

        'マルチフィールドの一覧で出てくるフォーカスエフェクトの描画処理を復旧する
        If myRedraw = True Then
            ' Drawing is restored only if it was on when this call started.
            dgdDenpyoList.Redraw = True
        End If

    End Sub

    ''' <summary>
    ''' The maximum is the number of slips minus the page size. For example, 30 slips on 10 rows
    ''' give 20. It becomes 21 when CurrentDenpyoIndex is at or past the last slip, leaving room for
    ''' one row after the data. With fewer slips than rows it is 0.
    ''' </summary>
    Private Sub SetScrollMaxValue()

        '表示行数の取得
        Dim listDispRowCount As Integer = GetDispRowCount()

        If listDispRowCount <= FurikaeData.C_ZaiFurikaeInfo.Count Then
            If FurikaeData.C_ZaiFurikaeInfo.Count <= CurrentDenpyoIndex Then
                vsbDenpyoIchiran.Maximum = FurikaeData.C_ZaiFurikaeInfo.Count + 1 - listDispRowCount
            Else
                vsbDenpyoIchiran.Maximum = FurikaeData.C_ZaiFurikaeInfo.Count - listDispRowCount
            End If
        Else
            vsbDenpyoIchiran.Maximum = 0
        End If

    End Sub
#End Region

#Region " コントロール制御処理 "

    ''' <summary>
    ''' 最初に入力遷移するコントロールにフォーカスをセットする
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019.12.13 月期間指定入力に伴う対応
    ''' </history>
    Protected Overrides Sub SelectFirstInputControl()
        ' JishoInyoKbn takes precedence over the mode and sends focus to the amount field.
        If JishoInyoKbn Then
            txtKingaku.Focus()
        ElseIf CurrentInputAreaMode = InputAreaMode.Add Then
            'ガイドエリアで選択された伝票の複写の場合
            Dim firstTenyuryokuctl As Control = GetFirstTenyuryokuControl()
            ' Focus is first moved to pnlBaseInput so that the following Select and Focus are a
            ' real change of focus, not a repeat on the already active control. The Edit branch
            ' does the same thing through btnRowAffirmation.
            If Me.ActiveControl Is firstTenyuryokuctl Then
                pnlBaseInput.Focus()
            End If
            firstTenyuryokuctl.Select()
            firstTenyuryokuctl.Focus()
        ElseIf CurrentInputAreaMode = InputAreaMode.Edit OrElse CurrentInputAreaMode = InputAreaMode.Reference Then

            ' In Edit and Reference modes, focus goes to the slip number when its input setting is
            ' "0" and otherwise to the month field.
            If GetInputSettei(txtDenpyoNumber).Equals("0") Then
                '伝票番号入力「有」の場合
                txtDenpyoNumber.Select()

            Else
                If (Me.ActiveControl Is txtDenpyoDateMonth) Then
                    btnRowAffirmation.Select()
                End If
                txtDenpyoDateMonth.Select()
            End If

        End If
        'ファンクションキーの制御
        InitFunctionKey()
    End Sub

    ''' <summary>
    ''' 始めに入力遷移するコントロールを取得する
    ''' </summary>
    ''' <history>
    ''' 2019.12.13 月期間指定入力に伴う対応
    ''' </history>
    Private Function GetFirstTenyuryokuControl() As Control

        ' The first matching rule wins. If no setting is "0" and the month already has a value,
        ' focus lands on the Kari or Kashi account code according to InputType.
        Dim returnValue As Control = uclKariKamokuCode

        ' Only row 0 of M_ZaiInputSettei is read, so the table must contain at least one row.
        Dim targetRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei(0)


        ' Slip number, month, day and internal-transaction flag are checked in that order. Each
        ' setting counts as enabled when it equals "0".
        If "0".Equals(targetRow.FukugoDenpyoNumberInputSettei) Then
            '伝票番号入力区分が「有り」の場合
            returnValue = txtDenpyoNumber

        ElseIf "0".Equals(targetRow.FukugoMonthInputSettei) OrElse
               txtDenpyoDateMonth.DBValue Is DBNull.Value Then
            '日付_月入力区分が「有り」の場合
            returnValue = txtDenpyoDateMonth

        ElseIf "0".Equals(targetRow.FukugoDayInputSettei) Then
            '日付_日入力区分が「有り」の場合
            returnValue = txtDenpyoDateDay

        ElseIf "0".Equals(targetRow.FukugoNaibuTorihikiInputSettei) Then
            '内部取引区分入力区分が「有り」の場合
            returnValue = chkNaibuTorihikiKbn

        ElseIf InputType = TorihikiType.FukugoKashi Then
            returnValue = uclKashiKamokuCode
        End If

        Return returnValue

    End Function

    ''' <summary>
    ''' 貸方科目コードにフォーカスセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFocusKamokuCode()
        ' Focus moves only if Form.Validate succeeds for the active control. On failure, focus
        ' stays where it is.
        If Validate() Then
            If InputType = TorihikiType.FukugoKashi Then
                uclKashiKamokuCode.Focus()
            Else
                uclKariKamokuCode.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 縮退モード（ガイドエリア表示）・非表示を切り替える
    ''' </summary>
    ''' <param name="isVisible">ガイドエリア表示有無</param>
    ''' <remarks></remarks>
    Protected Overrides Sub ChangeImplantGuideArea(ByVal isVisible As Boolean)
        'trueの場合にガイドエリアが表示　false　ガイドエリアは表示されない　一覧が表示される

        If UseImplantGuideArea <> isVisible Then
            ' Nothing happens when the requested state already matches. Otherwise sheet drawing is
            ' suspended around the whole switch.
            SetSheetRedraw(False)

            '一覧の表示を更新する
            dgdDenpyoList.ColumnHeaders.Visible = Not (isVisible)

            ' The flag must be set before the rebind, because ReBindShiwakeDenpyo reads
            ' UseImplantGuideArea when it positions the page. Passing True anchors the page on the
            ' last slip that was shown.
            UseImplantGuideArea = isVisible
            ReBindShiwakeDenpyo(True)
            SetSheetRedraw(True)
        End If


    End Sub
#End Region

End Class
