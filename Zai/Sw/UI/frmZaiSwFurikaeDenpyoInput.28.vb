' Keeps the form's in-memory key table of vouchers in step with the header inputs, and keeps the
' journal rows tracked in shoriKanriID in step with that header. UpdateFurikaeKey adds a key row,
' removes it or overwrites it, using IsDuplicationFurikaeKey to tell a new key from a clash with
' another row. It also shifts CurrentKeyIndex when a deleted row comes back. IsModifiedFurikaeKey,
' IsModifiedDate and ChangeKeyAllShiwakeRow check the tracked journal rows against the header and
' copy header changes into them. The rest sets up the amount, tax and seikyu-kbn controls from
' each side's ControlKbn and input kbn, including colours, error icons and invoice special-case
' tekiyo text.
Imports System.Collections.ObjectModel
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Input
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "振替データ作成"
    ''' <summary>振替キー情報更新処理</summary>
    Private Function UpdateFurikaeKey(ByVal allDeleteKbn As Boolean) As Boolean
        ' kesiKbn is the result and becomes True only when the current key row is removed. The
        ' method returns False early when the month or day input is blank, or when IsKakuteiGappi
        ' is True for that date.
        Dim kesiKbn As Boolean = False
        If txtTsuki.DBValue IsNot DBNull.Value AndAlso txtDay.DBValue IsNot DBNull.Value Then
            If IsKakuteiGappi(Convert.ToInt32(txtTsuki.CalculateValue), Convert.ToInt32(txtDay.CalculateValue)) Then Return kesiKbn
        Else
            Return kesiKbn
        End If
        ' flg True means there is no current key row, so the header is being entered as a new key.
        Dim flg As Boolean = False          '処理フラグ
        Dim row As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow     '行
        Dim kesiRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow '既存行
        ' Defaults to Count, which is past any valid index. If no position is found, the later
        ' newkeyindex < kesikeyindex test still holds.
        Dim kesikeyindex As Integer = FurikaeKey.C_ZaiFurikaeKey.Count
        Dim CurRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = CurrentFurikaeDenpyo '現在行
        Dim sameflg As Boolean  '一致フラグ
        row = FurikaeKey.C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow
        '現在行がない場合の対応
        '新規時、削除できないよう
        If CurRow IsNot Nothing Then
            ' Seeds the work row from the current row so that columns the header area does not
            ' touch keep their values before GetFurikaeHeaderArea applies the header.
            row.ItemArray = CurRow.ItemArray
        Else
            flg = True
        End If
        '行の状態をセット
        Call GetFurikaeHeaderArea(row)

        ' A full delete forces the flag on, whatever IsDeleteFurikaeDenpyo would report.
        If allDeleteKbn Then
            row.NDeleteKbn = True
        Else
            row.NDeleteKbn = IsDeleteFurikaeDenpyo()
        End If
        '当該キー一致チェック
        sameflg = IsDuplicationFurikaeKey(row.DenpyoNumber, row.DenpyoDate, row.KessanKbn)
        ' kesiRow can be Nothing when sameflg is False. It is only read on the line guarded by
        ' sameflg, and sameflg is only True when this same lookup found a row.
        kesiRow = FurikaeKey.C_ZaiFurikaeKey.FindByDenpyoNumberDenpyoDateKessanKbn(row.DenpyoNumber, row.DenpyoDate, row.KessanKbn)

        ' There are three cases. With no current row and no clash, the new key is added. With a
        ' current row whose key now matches another row, the current row is removed. With a
        ' current row and no clash, the current row takes the new values. With no current row but
        ' a clash, nothing is added.
        If flg AndAlso sameflg = False Then
            '現在行なし、新規の場合
            FurikaeKey.C_ZaiFurikaeKey.AddC_ZaiFurikaeKeyRow(row)
        ElseIf flg = False AndAlso sameflg Then
            ' When deleted vouchers are hidden, the current row's position is recorded before
            ' removal, so the index can be corrected if a deleted row is revived below.
            If Not BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                For i As Integer = 0 To FurikaeKey.C_ZaiFurikaeKey.Count - 1
                    Dim FurikaeKeyRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = FurikaeKey.C_ZaiFurikaeKey(i)
                    If (FurikaeKeyRow.DenpyoNumber = CurRow.DenpyoNumber AndAlso FurikaeKeyRow.DenpyoDate = CurRow.DenpyoDate AndAlso FurikaeKeyRow.KessanKbn.Equals(CurRow.KessanKbn)) Then
                        kesikeyindex = i '現在行が一致の場合は次の明細をセットする為削除するひとつ手前の行数を取得する
                        Exit For
                    End If
                Next
            End If
            '現在行あり、削除の場合、削除
            FurikaeKey.C_ZaiFurikaeKey.RemoveC_ZaiFurikaeKeyRow(CurRow)
            ' Tells the caller that the current row has left the table.
            kesiKbn = True
        ElseIf flg = False Then
            ' 現在行あり、新規時、変更
            CurrentFurikaeDenpyo.ItemArray = row.ItemArray
        End If

        ' The other row with the same key was marked deleted while the edited key is not, so it is
        ' revived. sameflg guarantees kesiRow is not Nothing here.
        If sameflg AndAlso row.DeleteKbn = False AndAlso kesiRow.DeleteKbn Then
            'キー一致の場合
            kesiRow.DeleteKbn = False
            If Not BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                ' Stays 0 if no row matches.
                Dim newkeyindex As Integer
                For i As Integer = 0 To FurikaeKey.C_ZaiFurikaeKey.Count - 1
                    Dim FurikaeKeyRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = FurikaeKey.C_ZaiFurikaeKey(i)
                    If (FurikaeKeyRow.DenpyoNumber = kesiRow.DenpyoNumber AndAlso FurikaeKeyRow.DenpyoDate = kesiRow.DenpyoDate AndAlso FurikaeKeyRow.KessanKbn.Equals(kesiRow.KessanKbn)) Then
                        newkeyindex = i '一致した配列位置を取得
                        Exit For
                    End If
                Next

                ' newkeyindex is found after the current row was removed, and kesikeyindex before.
                ' Example: current row at 5 and revived row found at 2 gives 2 < 5, so
                ' CurrentKeyIndex goes up by one. With no current row, kesikeyindex is still
                ' Count, so any match increments.
                If (newkeyindex < kesikeyindex) Then
                    '一致した配列位置が現在行より前だったら、現在行位置を１つ加算
                    CurrentKeyIndex += 1
                End If
            End If
        End If
        Return kesiKbn
    End Function

    ''' <summary>該当キーの重複チェック</summary>
    ''' <returns>重複キー判定結果</returns>
    Private Function IsDuplicationFurikaeKey(ByVal num As Integer, ByVal dt As Date, ByVal kessan As String) As Boolean
        ' Returns True when a row with the given key exists and is not the current row's own key.
        Dim flg As Boolean = False          '処理フラグ
        Dim CurRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = CurrentFurikaeDenpyo '現在行
        Dim kesiRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow '既存行
        '既存行を取得
        kesiRow = FurikaeKey.C_ZaiFurikaeKey.FindByDenpyoNumberDenpyoDateKessanKbn(num, dt, kessan)
        ' With no current row, any row found with the key is a clash.
        If CurRow Is Nothing Then
            '現在行にデータがない場合
            If kesiRow IsNot Nothing Then
                flg = True '重複あり
            End If
        Else
            If kesiRow IsNot Nothing Then
                '同一なら、重複チェックを行わない
                If CurRow.DenpyoNumber = num Then
                    If CurRow.DenpyoDate = dt Then
                        If CurRow.KessanKbn.Equals(kessan) Then
                            ' The key equals the current row's own key, so the lookup found the
                            ' row itself and False is returned.
                            Return flg
                        End If
                    End If
                End If
                flg = True '重複あり
            End If
        End If
        Return flg
    End Function

    ''' <summary>仕訳データに変更があるか判断</summary>
    ''' <returns>True:変更が行われている False:行われていない</returns>
    Private Function IsModifiedFurikaeKey() As Boolean
        ' Returns True when the edited header key no longer matches the other journal rows. It
        ' returns False when none are tracked.
        Dim flg As Boolean = False          '処理フラグ
        If 0 < shoriKanriID.Count Then
            Dim InData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
            Dim nInData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()

            If CurrentShiwakeRow IsNot Nothing Then
                ' Starts from the current journal row's values, then overlays the input area, so
                ' the comparison uses what is on screen.
                nInData.ItemArray = CurrentShiwakeRow.ItemArray
            End If
            nInData = GetInputAreaTannitsuDenpyo(nInData)

            ' Only the first tracked ID that differs from the edited row is compared. A match
            ' exits with False and a mismatch exits with True. Example: IDs {3, 7} while editing 3
            ' compares only row 7.
            For Each kanriID As Integer In shoriKanriID
                If kanriID = nInData.TanitsuUIKanriID Then
                    Continue For
                End If
                InData = GetShiwakeRowByKanriID(kanriID)
                If nInData.DenpyoNumber = InData.DenpyoNumber Then
                    If nInData.DenpyoDate = InData.DenpyoDate Then
                        If nInData.KessanKbn.Equals(InData.KessanKbn) Then
                            Exit For
                        End If
                    End If
                End If
                flg = True
                Exit For
            Next
        End If
        Return flg
    End Function

    ''' <summary>伝票日付の変更により、仕訳の請求区分が使用できなくなるか判断</summary>
    ''' <returns>True:使用できない請求区分がある False:ない</returns>
    Private Function IsModifiedDate() As Boolean
        ' With no tracked journal rows, the date cannot invalidate anything, so the result is
        ' False.
        If 0 < shoriKanriID.Count Then
            Dim denpyoDate As Date = GetDenpyoDateNenGappi(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), Convert.ToInt32(txtDenpyoDateDay.CalculateValue))
            ' A date in a tax-exempt period skips the check and returns False.
            If ShohizeiSetting.GetShohizeiSetting(denpyoDate).IsMenzei Then
                Return False
            End If
            ' The list holds the seikyu kbn entries valid on the new date under the two
            ' transition-measure settings. Each tracked row's debit and credit codes must both
            ' appear in it, and the first missing one returns True.
            Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, denpyoDate, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
            For Each kanriID As Integer In shoriKanriID
                Dim inData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = GetShiwakeRowByKanriID(kanriID)
                If seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = inData.KariSeikyuKbn) Is Nothing Then
                    Return True
                End If
                If seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = inData.KashiSeikyuKbn) Is Nothing Then
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    '''<summary>選択行のキー部分変更を全仕訳行に反映</summary>
    Private Sub ChangeKeyAllShiwakeRow()
        ' Header values are read from the input area once and copied into every tracked row except
        ' updateKanriID, which is the row already edited.
        Dim nInData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        Dim InData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim kanriID As Integer
        nInData = GetInputAreaTannitsuDenpyo(nInData)

        For Each kanriID In shoriKanriID
            If kanriID <> updateKanriID Then
                InData = GetShiwakeRowByKanriID(kanriID)
                InData.NKessanKbn = nInData.NKessanKbn
                InData.NKessanKbnName = nInData.NKessanKbnName
                InData.NDenpyoNumber = nInData.NDenpyoNumber
                InData.NTsukisu = nInData.NTsukisu
                InData.NDenpyoYear = nInData.NDenpyoYear
                InData.NDenpyoMonth = nInData.NDenpyoMonth
                InData.NDenpyoDay = nInData.NDenpyoDay
                InData.NDenpyoDate = nInData.NDenpyoDate
                ' Each copied row is marked with action "1". SakuseiKbn depends on whether main or
                ' sub input is active, and KoshinKbn is filled only when it is still null.
                InData.ActionKbn = "1"
                If MainInputKbn OrElse SubInputKbn Then
                    InData.SakuseiKbn = "0"
                Else
                    InData.SakuseiKbn = "1"
                End If
                If InData.IsKoshinKbnNull() Then
                    InData.KoshinKbn = "1"
                End If
                ' Called once for each row changed in this loop.
                Call CallEntryTempTannitsuInfoEditData(False)
            End If
        Next
    End Sub


#End Region

#Region "前残高表示用関数（親クラスでも似た処理があります）"

    '2024緊急対応_経過措置期間表示対応
    Private Sub KinoSelectAfterZandakaDisp(Optional isReDraw As Boolean = False)

        ' The guide is disposed and cleared when any of these differs from the bef* snapshot:
        ' display kbn, display position, or the optimum-font flag (False only when
        ' ZandakaKamokuNaibuID5 is 1). It is also cleared when isReDraw is True.
        ' InitZandakaGuide(True) runs in every case.
        If Not (befZandakaDispKbn = BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn AndAlso
           befZandakaDispPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition) AndAlso
           befZandakaDispOptimumFont.Equals(If(BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = 1, False, True)) AndAlso
           isReDraw = False) Then
            If m_zandakaGuide IsNot Nothing Then
                m_zandakaGuide.DeleteGuide()
                m_zandakaGuide.Dispose()
                m_zandakaGuide = Nothing
            End If
        End If
        Call Me.InitZandakaGuide(True)

    End Sub

#End Region

#Region "グリッドクリックイベント"


    ''' <summary>データグリッドを変更した場合に行われる処理をまとめる</summary>
    Private Sub KinoSelectAfterShikinKbnRefresh()
        ' Only refreshes the shikin kbn title.
        Call DispShikinKbnTitle()
    End Sub

#End Region

#Region "データホルダ再構築"

    ''' <summary>初期化用データ取得を別スレッドで実行開始</summary>
    Public Overrides Sub GetInitData()
        '6.6.0 追加 ここから
        If DataHolder Is Nothing Then
            ' Loading starts only while DataHolder is Nothing, so repeated calls do not start a
            ' second load. As a background thread it does not keep the process alive when the app
            ' exits.
            InitDataThread = New Thread(AddressOf GetDataFromLogic) With {
                .IsBackground = True
            }
            Call InitDataThread.Start()
        End If
        '6.6.0 追加 ここまで
    End Sub

#End Region

#Region "その他"

    ''' <summary>すでにロックしているIDの同一ユーザーがいるかどうかを判定する</summary>
    ''' <returns>判定結果</returns>
    ''' <remarks>日付から算出して判断する</remarks>
    Private Overloads Function GetUseOtherUserFlg(Optional ByVal tsukisu As Integer = -1) As Boolean

        '6.12.0対応
        '選択されている日付に<100の伝票があるか判断 Option6の場合は日付は毎回見て処理を行う
        If tsukisu = -1 Then   '指定がない場合
            ' The default -1 means no month count was given, so it is derived from the voucher
            ' date inputs through the two-argument overload.
            Return GetUseOtherUserFlg(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), Convert.ToInt32(txtDenpyoDateDay.CalculateValue))

        Else
            ' With an explicit month count, the lock check goes straight to GetUseOtherUser.
            Return GetUseOtherUser(tsukisu)

        End If

    End Function
#End Region

#Region "Refreshイベント"
    '''<summary>外部画面からのコントロールの更新を行うメソッドをオーバーライドを行う
    '''すべてのコントロールを更新する
    '''</summary>
    Public Overrides Sub ControlDataRefresh()
        '承認マーク部分のみ、再取得する
        uclKakuninMark.GetDBtoGuideData()
    End Sub

#End Region

    ''' <summary>日付変更に伴い、オブジェクトをロックする必要が出るか判形するためのフラグ</summary>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>判定結果</returns>
    ''' <remarks>指定された月数が確定月以外で、各種状態が決定済・前月データ取得不可・仮登録済の場合、True/上記以外はFalse/選択月が0の場合にも呼ばれるが、選択月の状態は必ず指定される</remarks>
    Private Function GetChangeUnFixLock(Optional ByVal tsukisu As Integer = 0) As Boolean
        ' A zero month count is computed from the date inputs. 13 is added when kiKbn is not
        ' Jikki, so a month count of 4 becomes 17.
        If tsukisu = 0 Then tsukisu = GetTsukisu(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), Convert.ToInt32(txtDenpyoDateDay.CalculateValue)) + If(kiKbn = ZaiFwConst.KiKbn.Jikki, 0, 13)

        ' Only Reflected2GO and Flag2GO return True. Every other state, listed or not, returns
        ' False.
        Select Case GetsujiButtonDecisionState(tsukisu)
            Case ZaiFwGetsujiSelector.TsukiState.Reflected2GO,
                ZaiFwGetsujiSelector.TsukiState.Flag2GO
                '決定済/前月データ取得不可 = 画面入力不可
                Return True
            Case ZaiFwGetsujiSelector.TsukiState.Reflected,
                 ZaiFwGetsujiSelector.TsukiState.TempDenchoOnly,
                 ZaiFwGetsujiSelector.TsukiState.Flagged
                '仮/電子帳簿 = 画面入力可
                Return False
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>金額に関するコントロールの使用を設定する</summary>
    Private Sub KingakuAreaControl(Optional ByVal isCalc As Boolean = True)
        ' Either lookup can be Nothing. The tests below check for Nothing before reading
        ' ControlKbn.
        Dim kariSkKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKariSeikyuKbn.DBValue.ToString())
        Dim kashiSkKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKashiSeikyuKbn.DBValue.ToString())
        Dim isTokurei As Boolean = False
        ' AndAlso binds tighter than OrElse, so each side is null-checked before its ControlKbn is
        ' compared.
        If kariSkKbn IsNot Nothing AndAlso kariSkKbn.ControlKbn = "1" OrElse kashiSkKbn IsNot Nothing AndAlso kashiSkKbn.ControlKbn = "1" Then
            isTokurei = True
        End If
        Dim isSansyutsu As Boolean = False
        If kariSkKbn IsNot Nothing AndAlso kariSkKbn.ControlKbn = "2" OrElse kashiSkKbn IsNot Nothing AndAlso kashiSkKbn.ControlKbn = "2" Then
            isSansyutsu = True
        End If
        Dim isInputShohizei As Boolean = False
        ' Input kbn "2" on either side takes priority. "1" counts only when neither side is "2".
        ' DBValue is compared to strings here.
        If uclKariInputKbn.DBValue.Equals("2") OrElse uclKashiInputKbn.DBValue.Equals("2") Then
            isInputShohizei = True
        End If
        Dim isInputSeikyuZeinuki As Boolean = False
        If Not isInputShohizei Then
            If uclKariInputKbn.DBValue.Equals("1") OrElse uclKashiInputKbn.DBValue.Equals("1") Then
                isInputSeikyuZeinuki = True
            End If
        End If

        Dim zeinuki As Boolean
        Dim strWork As Nullable(Of Date) = Nothing
        If IsUseShohizei(strWork) Then
            '消費税計算する場合
            If Not isInputShohizei AndAlso Not isInputSeikyuZeinuki Then
                ' zeinuki is True when either kazei kbn is in KazeiKbnKamotsuList or equals Huka.
                ' Huka is cast to Decimal because Equals on a boxed Decimal fails for other
                ' numeric types.
                Dim kariKazeiKbn As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(uclKariKazeiKbn.DBValue))
                Dim kashiKazeiKbn As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(uclKashiKazeiKbn.DBValue))
                If kariKazeiKbn OrElse kashiKazeiKbn OrElse
                    uclKariKazeiKbn.DBValue.Equals(CDec(CInt(ZaiFwConst.Kazei.Huka))) OrElse
                    uclKashiKazeiKbn.DBValue.Equals(CDec(CInt(ZaiFwConst.Kazei.Huka))) Then
                    ' 不課税(全課税区分で1:課税となっている課税区分)
                    ' 不適用(全課税区分で4:不適用となっている課税区分)
                    ' 空白を選択
                    zeinuki = True
                Else
                    zeinuki = False
                End If
            Else
                zeinuki = False
            End If

            ' ViewShohizei handles the special and calculated cases. Seikyu tax-excluded input
            ' gets an editable field without overwrite. All other taxed cases get an editable
            ' field with overwrite and a warning icon.
            If Not isInputShohizei AndAlso
               (isTokurei OrElse isSansyutsu) AndAlso
               (isInputSeikyuZeinuki OrElse
               zeinuki) Then
                '消費税額変更の可否、税抜金額表示
                ViewShohizei()
            ElseIf isInputSeikyuZeinuki Then
                ' 消費税額変更可（税抜表示なし）
                txtShohizeigaku.ViewOnly = False
                txtShohizeigaku.UseOverWrite = False
                txtShohizeigaku.TabStop = True
                txtShohizeigaku.DisplayFormat.Zero = ZaiFwConst.Zero
                ' The omit decision comes from the basic-info setting when no journal row is
                ' current, and from the row's IsZeigakuDenpyoOmit otherwise. Without it the tax
                ' field is locked again.
                Dim zeirituOmitHanntei As Boolean = False
                If CurrentShiwakeRow Is Nothing Then
                    If BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn Then
                        zeirituOmitHanntei = True
                    End If
                ElseIf CurrentShiwakeRow.IsZeigakuDenpyoOmit Then
                    zeirituOmitHanntei = True
                End If
                If Not zeirituOmitHanntei Then
                    ' 消費税額変更不可
                    txtShohizeigaku.ViewOnly = True
                    txtShohizeigaku.TabStop = False
                    txtShohizeigaku.DisplayFormat.Zero = ""
                End If
                epdShohizeigaku.Clear()
                txtZeinukiKingaku.Visible = False
                txtZeinukiKingaku.DBValue = DBNull.Value
            Else
                ' 消費税額変更可（税抜表示なし）
                txtShohizeigaku.ViewOnly = False
                txtShohizeigaku.UseOverWrite = True
                txtShohizeigaku.TabStop = True
                txtShohizeigaku.DisplayFormat.Zero = ZaiFwConst.Zero
                ' Shows the overwrite message as an icon at the top-left. The negative padding
                ' pulls the icon over the field.
                epdShohizeigaku.SetError(txtShohizeigaku, ZaiSwConst.MsgUwagaki)
                epdShohizeigaku.SetIconAlignment(txtShohizeigaku, ErrorIconAlignment.TopLeft)
                epdShohizeigaku.SetIconPadding(txtShohizeigaku, -14)
                txtZeinukiKingaku.Visible = False
                txtZeinukiKingaku.DBValue = DBNull.Value
            End If
        Else
            ' 消費税額変更不可
            txtShohizeigaku.ViewOnly = True
            txtShohizeigaku.TabStop = False
            txtShohizeigaku.DisplayFormat.Zero = ""
            epdShohizeigaku.Clear()
            txtZeinukiKingaku.Visible = False
            txtZeinukiKingaku.DBValue = DBNull.Value
        End If

        ' With the tax-excluded amount hidden, the amount text is moved to the bottom. This is
        ' done only if it is not already there.
        If Not txtZeinukiKingaku.Visible AndAlso txtKingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Bottom Then
            txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
            txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
        End If

        '摘要の入力制御
        If Not isTokurei Then
            ' The extended tekiyo is cleared whenever neither side is a special-case seikyu kbn.
            txtKakuchoTekiyo.Text = ""
        End If

        ' Passing False lets callers refresh the control states without recalculating the tax.
        If isCalc Then
            ' 消費税額計算
            CalcShohizeigaku()
        End If

    End Sub

    ''' <summary>インボイス特例の設定を行います。</summary>
    ''' <param name="value">インボイス特例の摘要を設定します。</param>
    Public Overrides Sub SetInvoiceTokurei(ByVal value As String)
        ' Looks up each side's kazei kbn row by office, client and code. Either may be Nothing.
        Dim kariKazeiKbn As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclKariKazeiKbn.DBValue))
        Dim kashiKazeiKbn As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclKashiKazeiKbn.DBValue))
        ' Continues only when at least one side's kazei kbn allows a seikyu kbn.
        If (Not kariKazeiKbn Is Nothing AndAlso kariKazeiKbn.SeikyuYukoKbn) OrElse
            (Not kashiKazeiKbn Is Nothing AndAlso kashiKazeiKbn.SeikyuYukoKbn) Then
            Dim exists As Boolean = False
            Dim wk As ZaiFwSeikyuKbnData = Me.SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = ZaiFwConst.SkTokuReZei)
            ' A missing entry is replaced by an empty object so that its ControlKbn can still be
            ' read.
            Dim seikyuKbnTokuRe As ZaiFwSeikyuKbnData = If(wk IsNot Nothing, wk, New ZaiFwSeikyuKbnData)
            wk = Me.SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = ZaiFwConst.SkTokuReKom)
            Dim seikyuKbnTokuReKom As ZaiFwSeikyuKbnData = If(wk IsNot Nothing, wk, New ZaiFwSeikyuKbnData)
            Dim seikyuKbn As ZaiFwSeikyuKbnData = Me.SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = ZaiFwConst.SkGaikazeiTokuRe)
            ' Nothing happens unless the SkGaikazeiTokuRe entry exists.
            If seikyuKbn IsNot Nothing Then
                ' If either special-case entry already has ControlKbn "1", no seikyu kbn is
                ' changed and only the tekiyo text is set.
                If seikyuKbnTokuRe.ControlKbn = "1" OrElse seikyuKbnTokuReKom.ControlKbn = "1" Then
                    exists = True
                Else
                    If Not kariKazeiKbn Is Nothing AndAlso kariKazeiKbn.SeikyuYukoKbn AndAlso
                        Not seikyuKbnTokuRe Is Nothing AndAlso seikyuKbnTokuRe.ControlKbn = "0" Then
                        ' Sets the debit side to the SkGaikazeiTokuRe code, then reapplies the
                        ' amount area. If both sides qualify, KingakuAreaControl runs twice.
                        uclKariSeikyuKbn.DBValue = seikyuKbn.SeikyuKbn
                        ' 請求区分を設定した時の処理
                        ' 消費税額欄・税抜金額表示の設定
                        KingakuAreaControl()

                        SetSeikyuKbnBackColor(uclKariSeikyuKbn)
                        exists = True
                    End If
                    If Not kashiKazeiKbn Is Nothing AndAlso kashiKazeiKbn.SeikyuYukoKbn AndAlso
                        Not seikyuKbnTokuReKom Is Nothing AndAlso seikyuKbnTokuReKom.ControlKbn = "0" Then
                        uclKashiSeikyuKbn.DBValue = seikyuKbn.SeikyuKbn
                        ' 請求区分を設定した時の処理
                        ' 消費税額欄・税抜金額表示の設定
                        KingakuAreaControl()

                        SetSeikyuKbnBackColor(uclKashiSeikyuKbn)
                        exists = True
                    End If
                End If
            End If
            ' The tekiyo text is written only when one of the branches above succeeded.
            If exists Then
                txtKakuchoTekiyo.Text = value
            End If
        End If

    End Sub

    ''' <summary>制御区分による背景色の再設定を行う(アラーム表示含む)</summary>
    ''' <param name="target">背景色を設定する対象のコントロール</param>
    Private Sub SetSeikyuKbnBackColor(ByVal target As Object, Optional ByVal errTxt As String = "")
        ' target must be a ZaiFwSwSeikyuKbnTextEditor. Any other type makes CType throw.
        Dim seikyukbnControl As ZaiFwSwSeikyuKbnTextEditor = CType(target, ZaiFwSwSeikyuKbnTextEditor)

        Dim seikyukbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(seikyukbnControl.DBValue.ToString())

        '200804 摘要補足使用無し設定でも制御色を無視する
        Dim isColorSig As Boolean = Not ShiwakeInputBaseDataHolder.ShiwakeColor = "0"

        'スキップで入った場合を考慮してここで再設定
        ' クリア処理の場合、背景色を変える必要もないので中断
        Dim setColor As Color = GetSkipColor(GetInputSettei(target))

        ' With colour signalling off, ControlKbn "1", "2" or "3" selects yellow, red or pink.
        ' Otherwise the skip colour from the input settings is kept.
        If seikyukbnData IsNot Nothing Then
            If Not isColorSig Then
                If seikyukbnData.ControlKbn = "1" Then
                    setColor = Color.FromArgb(ZaiFwConst.BackColorYellow)
                ElseIf seikyukbnData.ControlKbn = "2" Then
                    setColor = Color.FromArgb(ZaiFwConst.BackColorRed)
                ElseIf seikyukbnData.ControlKbn = "3" Then
                    setColor = Color.FromArgb(ZaiFwConst.BackColorPink)
                End If
            End If


            '2024緊急対応_経過措置期間表示対応
            Dim errprov As ErrorProvider = If(target Is uclKariSeikyuKbn, epdKariSeikyuKbn, epdKashiSeikyuKbn)
            ' A seikyu kbn whose UseOutSide is on or before ValidDate replaces any caller text
            ' with the expired-transition message.
            If seikyukbnData.UseOutSide <= ValidDate Then
                errTxt = "期間を過ぎた経過措置です。" & vbCrLf & "確認してください。"
            End If
            ' The debit provider is used only when target is uclKariSeikyuKbn, and the credit
            ' provider otherwise. It is cleared before setting, so only one message shows.
            If errTxt <> "" Then
                errprov.Clear()
                errprov.SetError(seikyukbnControl, errTxt)
                errprov.SetIconAlignment(seikyukbnControl, ErrorIconAlignment.TopLeft)
                errprov.SetIconPadding(seikyukbnControl, -3)
            Else
                errprov.Clear()
            End If

        End If
        ' With colour signalling on, the background is left alone and any control error is
        ' cleared. Otherwise the chosen colour is applied.
        If isColorSig Then
            'アラームカラーが有効な場合でエラー発生している場合、消す（任意のカラーに圧されてしまう為）
            If seikyukbnControl.IsError Then
                seikyukbnControl.ClearError()
            End If
        Else

            seikyukbnControl.BackColor = setColor
        End If


    End Sub

    ''' <summary>現在設定されている請求区分に特定の制御区分が含まれるかを返します</summary>
    ''' <param name="status">特定の制御区分</param>
    ''' <returns>特定の制御区分が含まれるかのブーリアン</returns>
    Private Function CheckSeikyuKbnControlKbn(ByVal status As SeikyuControlKbn) As Boolean

        ' Missing data is replaced by an empty object so that the comparison needs no null check.
        Dim kariSkKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKariSeikyuKbn.DBValue.ToString())
        If kariSkKbn Is Nothing Then kariSkKbn = New ZaiFwSeikyuKbnData
        Dim kashiSkKbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(uclKashiSeikyuKbn.DBValue.ToString())
        If kashiSkKbn Is Nothing Then kashiSkKbn = New ZaiFwSeikyuKbnData

        ' CStr on the enum value gives its numeric text, which is compared with each side's
        ' ControlKbn.
        Return kariSkKbn.ControlKbn = CStr(status) OrElse kashiSkKbn.ControlKbn = CStr(status)

    End Function

    ''' <summary>
    ''' 特例請求区分選択時摘要に特例名称をセット
    ''' </summary>
    Private Sub SetTekiyoTokureiName(ByVal seikyuKbn As String, ByVal tokureiName As String)
        ' The name is written only for a ControlKbn "1" seikyu kbn. An empty name leaves the
        ' existing tekiyo text unchanged.
        Dim skkbn As ZaiFwSeikyuKbnData = GetSeikyuKbnData(seikyuKbn)
        If skkbn IsNot Nothing Then
            If skkbn.ControlKbn = "1" Then
                If tokureiName <> String.Empty Then
                    txtKakuchoTekiyo.Text = tokureiName
                End If
            End If
        End If
    End Sub

End Class
