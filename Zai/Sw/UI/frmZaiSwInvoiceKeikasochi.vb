' Shows, in a dialog opened from the journal entry input form, totals per tax rate and tax
' category for entries whose debit or credit billing category has ControlKbn "3", and keeps those
' totals current while the owner's entries are edited. On load it copies the qualifying rows of
' the owner's single-entry table into beforeShiwakeData as a snapshot, and MakeData sums them into
' a one-table DataSet that a sorted view binds to the grid. Row-change notifications queue entry
' IDs in updateList and restart a one-second timer. When the timer fires, ShiwakeUpdate subtracts
' each entry's snapshot contribution, refreshes the snapshot and adds the current values, so the
' totals are adjusted step by step instead of being rebuilt. MenzeiShiireCompute is where each
' side of an entry is added to or subtracted from a total row.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiSwInvoiceKeikasochi
    Inherits FormBase

#Region "メンバー変数"

    ''' <summary>
    ''' The owner's live single-entry data; edits arrive here and are compared against
    ''' beforeShiwakeData to find what changed.
    ''' </summary>
    Private resourceData As CZaiTannitsuInfoData
    ''' <summary>
    ''' Holds the values each entry had when it was last counted, so ShiwakeUpdate can subtract
    ''' exactly what was added earlier.
    ''' </summary>
    Private beforeShiwakeData As New CZaiTannitsuInfoData
    ''' <summary>
    ''' Holds one table named "data" with one row per ZeiritsuKbn and KazeiKbn pair; MakeData and
    ''' ShiwakeUpdate both add to its amounts.
    ''' </summary>
    Private menzeiShiireData As New DataSet
    Private menzeiShiireView As DataView
    Private shiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
    ''' <summary>
    ''' Quoted, comma-separated codes for use inside IN(...) filters; for example, codes A and B
    ''' give 'A','B'.
    ''' </summary>
    Private selectSeikyuKbn As String
    ''' <summary>
    ''' Rounding mode read on load: "0" and "1" pick two of the three branches in
    ''' MenzeiShiireCompute, and any other value picks the third.
    ''' </summary>
    Private ShohizeigakuHasuShori As String '消費税額の端数処理
    ''' <summary>
    ''' インボイス対応請求区分を取得するロジック
    ''' </summary>
    ''' <remarks></remarks>
    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW
    ''' <summary>
    ''' IDs of changed entries that still need recounting, each queued once; additions are made
    ''' under SyncLock on the list itself.
    ''' </summary>
    Private updateList As New List(Of Integer)
    ''' <summary>
    ''' Used as a one-second delay so that a burst of edits is recounted in one pass.
    ''' </summary>
    Private WithEvents updateTime As New Timer With {.Interval = 1000}

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Compared with each side's KamokuNaibuID in MenzeiShiireCompute; a match makes the entry's
    ''' Kingaku the counted amount. It reads shiwakeInputBaseDataHolder, so it works only after Load
    ''' has set that field.
    ''' </summary>
    Public ReadOnly Property KaribaraiShohizeiNaibuID As Integer
        Get
            Return shiwakeInputBaseDataHolder.KaribaraiShohizeiNaibuID
        End Get
    End Property


#End Region

    '
    ' 画面ロード
    '
    Private Sub frmZaiSwInvoiceKeikasochi_Load(ByVal sender As Object, ByVal e As EventArgs) _
                            Handles Me.Load
        Try
            ' The Owner must be a frmZaiSwShiwakeInputBase; otherwise the cast throws, the Catch
            ' shows an error and the form closes.
            shiwakeInputBaseDataHolder = CType(Me.Owner, frmZaiSwShiwakeInputBase).ShiwakeInputBaseDataHolder
            resourceData = CType(Me.Owner, frmZaiSwShiwakeInputBase).ShiwakeInterfaceData.TannitsuInfoDs
            ' Uses the tax setting in force at the end of the fiscal year (ToJigyoNendo) for the
            ' rounding mode of the whole dialog.
            ShohizeigakuHasuShori = CType(Me.Owner, frmZaiSwShiwakeInputBase).ShohizeiSetting.GetShohizeiSetting(UserContext.Komonsaki.ToJigyoNendo).ShohizeigakuHasuShori
            '
            '絞込条件「請求区分」で使用項目
            '
            Dim wList As New List(Of String)
            ' Billing categories valid on the current period's tax-rate date, narrowed to
            ' ControlKbn "3"; these decide which entries the dialog counts at all.
            For Each w As ZaiFwSeikyuKbnData In seikyuKbnLogicGW.GetSeikyuKbn(UserContext, ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.NowKi), True, True).Where(Function(x) x.ControlKbn = "3")  'インボイス区分= 免税事業者
                wList.Add(String.Format("'{0}'", w.SeikyuKbn))
            Next
            selectSeikyuKbn = String.Join(",", wList.ToArray)

            ' The # delimiters and MM/dd/yyyy format are the date literal syntax of DataTable
            ' filters. A row qualifies if it falls within the fiscal year, is not deleted and
            ' either of its sides has a listed category.
            For Each aRow As DataRow In resourceData.C_ZaiTannitsuInfo.Select(String.Format("DenpyoDate>=#{0:MM/dd/yyyy}# AND DenpyoDate<=#{1:MM/dd/yyyy}# AND DeleteKbn=0 AND (KariSeikyuKbn IN({2}) OR KashiSeikyuKbn IN({2}))",
                                                                                            UserContext.Komonsaki.FromJigyoNendo,
                                                                                            UserContext.Komonsaki.ToJigyoNendo,
                                                                                            selectSeikyuKbn))
                Dim beforeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CType(aRow, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
                ' Rows are copied into a separate DataSet through ItemArray, so later edits to
                ' resourceData leave the snapshot as it was until ShiwakeUpdate refreshes it.
                Dim cloneRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = beforeShiwakeData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
                cloneRow.ItemArray = beforeRow.ItemArray
                beforeShiwakeData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(cloneRow)
            Next

            ' DataSet作成        
            menzeiShiireData.Tables.Add("data")
            ' Kari/Kashi columns hold debit- and credit-side sums, and FurikaegakuTotal holds
            ' debit minus credit transfer amount.
            With menzeiShiireData.Tables(0).Columns
                .Add("Zeiritsu", GetType(String))
                .Add("KazeiKbn", GetType(Int32))
                .Add("KariShohizeigaku", GetType(Decimal))
                .Add("KashiShohizeigaku", GetType(Decimal))
                .Add("KariFurikaegaku", GetType(Decimal))
                .Add("KashiFurikaegaku", GetType(Decimal))
                .Add("FurikaegakuTotal", GetType(Decimal))
                .Add("ZeiritsuKbn", GetType(String))
            End With

            '消費税金額計を作る
            MakeData()
            menzeiShiireView = menzeiShiireData.Tables(0).DefaultView
            ' Sorting is applied on the view only, so rows added later to the table still show in
            ' ZeiritsuKbn, then KazeiKbn order.
            menzeiShiireView.Sort = "ZeiritsuKbn ASC,KazeiKbn ASC"
            'Grid
            shtToukiHendouSagaku.DataSource = menzeiShiireView
            shtToukiHendouSagaku.Rows.SetAllRowsHeight(20)
        Catch ex As Exception
            ' Any failure during setup closes the dialog instead of leaving a partly built grid.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' フォーム終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwInvoiceKeikasochi_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Drops references to the owner's data and the totals so the closed dialog holds none
            ' of them.
            resourceData = Nothing
            beforeShiwakeData = Nothing
            menzeiShiireData = Nothing
            menzeiShiireView = Nothing
            shiwakeInputBaseDataHolder = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' DSクリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ShiwakeDataInitialized(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Only DataRowAction.Change queues an entry; a deletion made by setting DeleteKbn is a change
    ''' and is caught here. The timer restarts only when a new ID is queued, so recounting starts
    ''' one second after the last new ID.
    ''' </summary>
    Private Sub ShiwakeDataChange(ByVal sender As System.Object, ByVal e As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRowChangeEvent)
        Try
            If e.Action <> DataRowAction.Change Then
                Return
            End If
            SyncLock updateList
                If Not updateList.Contains(e.Row.TanitsuUIKanriID) Then
                    updateList.Add(e.Row.TanitsuUIKanriID)
                    updateTime.Stop()
                    updateTime.Start()
                End If
            End SyncLock
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stopping first keeps the timer from firing again during a long run. Each queued ID is
    ''' processed from the front, one failure does not stop the rest, and only the last exception is
    ''' shown.
    ''' </summary>
    Private Sub updateTime_Tick(sender As Object, e As EventArgs) Handles updateTime.Tick
        Try
            updateTime.Stop()
            Dim failed As Exception = Nothing
            While updateList.Count <> 0
                Try
                    Call ShiwakeUpdate(updateList(0))
                Catch ex As Exception
                    failed = ex
                End Try
                SyncLock updateList
                    updateList.Remove(updateList(0))
                End SyncLock
            End While
            If failed IsNot Nothing Then
                UIUtil.ShowErrorMessage("再計算時に例外が発生しました。", failed, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds the totals from the snapshot in two passes, debit sides and then credit sides, adding
    ''' each eligible side through MenzeiShiireCompute. That method finds or creates its own total
    ''' row, so CompRowKari only receives the rows created here.
    ''' </summary>
    Private Sub MakeData()
        'RowがFilterされているので、キーセット
        Dim ZeiritsuKbnKari As String = ""
        Dim ZeiritsuKbnKashi As String = ""
        Dim CompRowKari As DataRow

        'インボイス区分の取得
        Dim zaiFwShouhizeiSetting = New ZaiShohizeiSetting(shiwakeInputBaseDataHolder.CmmKomonsakiInfo, shiwakeInputBaseDataHolder.BasicInfo, shiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo)

        ' Entries whose date falls under a tax-exempt setting (IsMenzei) are skipped, so they
        ' never reach the totals.
        For Each softRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In beforeShiwakeData.C_ZaiTannitsuInfo.Select(String.Format("DeleteKbn=False AND KariSeikyuKbn in({0})", selectSeikyuKbn), "KariZeiritsuKbn ASC")
            '免税、簡免以外
            Dim invoiceSetting = zaiFwShouhizeiSetting.GetShohizeiSetting(softRow.DenpyoDate)

            If invoiceSetting.IsMenzei = False Then
                'ZeiritsuKbnが変わったら比較用DataRow取得
                If ZeiritsuKbnKari <> softRow.KariZeiritsuKbn Then
                    Dim CompRows As DataRow() = menzeiShiireData.Tables(0).Select(String.Format("ZeiritsuKbn='{0}' AND KazeiKbn={1}", softRow.KariZeiritsuKbn, softRow.KariKazeiKbn))
                    If CompRows Is Nothing OrElse CompRows.Count = 0 Then
                        MenzeiShiireAddRow(CompRowKari, softRow.KariZeiritsuKbn, softRow.KariKazeiKbn)
                    Else
                        CompRowKari = CompRows(0)
                    End If
                    ZeiritsuKbnKari = softRow.KariZeiritsuKbn
                End If
                Dim zeiritsuValidDate As Date
                zeiritsuValidDate = softRow.DenpyoDate
                'インボイス区分の取得
                Dim seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, zeiritsuValidDate, True, True)
                ' Integer 1 converts to True for both flags, so this counts the debit side and
                ' adds it.
                MenzeiShiireCompute(softRow, 1, 1, seikyuKbnData)
            End If
        Next

        For Each softRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In beforeShiwakeData.C_ZaiTannitsuInfo.Select(String.Format("DeleteKbn=False AND KashiSeikyuKbn in({0})", selectSeikyuKbn), "KashiZeiritsuKbn ASC")
            '免税、簡免以外
            Dim invoiceSetting = zaiFwShouhizeiSetting.GetShohizeiSetting(softRow.DenpyoDate)

            If invoiceSetting.IsMenzei = False Then
                'ZeiritsuKbnが変わったら比較用DataRow取得
                If ZeiritsuKbnKashi <> softRow.KashiZeiritsuKbn Then
                    Dim CompRows As DataRow() = menzeiShiireData.Tables(0).Select(String.Format("ZeiritsuKbn='{0}' AND KazeiKbn={1}", softRow.KashiZeiritsuKbn, softRow.KashiKazeiKbn))
                    If CompRows Is Nothing OrElse CompRows.Count = 0 Then
                        MenzeiShiireAddRow(CompRowKari, softRow.KashiZeiritsuKbn, softRow.KashiKazeiKbn)
                    Else
                        CompRowKari = CompRows(0)
                    End If
                    ZeiritsuKbnKashi = softRow.KashiZeiritsuKbn
                End If
                'インボイス区分の取得
                Dim zeiritsuValidDate As Date
                zeiritsuValidDate = softRow.DenpyoDate
                Dim seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, zeiritsuValidDate, True, True)
                ' 0 converts to False for isKarikata, so this counts the credit side, still
                ' adding.
                MenzeiShiireCompute(softRow, 0, 1, seikyuKbnData)
            End If

        Next

        '仮払消費税額+
        For Each oRowBase As DataRow In menzeiShiireData.Tables(0).Rows
            ' The net per row is the debit transfer minus the credit transfer; for example, 800
            ' and 300 give 500.
            oRowBase("FurikaegakuTotal") = CType(oRowBase("KariFurikaegaku"), Decimal) - CType(oRowBase("KashiFurikaegaku"), Decimal)
        Next

    End Sub

    ''' <summary>
    ''' Creates a zeroed total row for the pair and returns it through the ByRef compRow, so callers
    ''' can keep using it. The tax-rate master row supplies the display name.
    ''' </summary>
    Private Sub MenzeiShiireAddRow(ByRef compRow As DataRow, ByVal zeiritsuKbn As String, ByVal kazeiKbn As Integer)
        Dim zeiritsuRow As ZaiZeiritsuData.M_ZaiZeiritsuRow = _
             shiwakeInputBaseDataHolder.Zeiritsu.M_ZaiZeiritsu.Where(Function(x) (x.ZeiritsuKbn = zeiritsuKbn)).FirstOrDefault

        compRow = menzeiShiireData.Tables(0).NewRow
        compRow("Zeiritsu") = zeiritsuRow.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
        compRow("KazeiKbn") = kazeiKbn
        compRow("KariShohizeigaku") = 0
        compRow("KashiShohizeigaku") = 0
        compRow("KariFurikaegaku") = 0
        compRow("KashiFurikaegaku") = 0
        compRow("FurikaegakuTotal") = 0
        compRow("ZeiritsuKbn") = zeiritsuRow.ZeiritsuKbn
        menzeiShiireData.Tables(0).Rows.Add(compRow)
    End Sub

    ''' <summary>
    ''' Adds (isAdd True) or subtracts one side of one entry, chosen by isKarikata. If compRow is
    ''' not given, the matching total row is looked up or created.
    ''' </summary>
    Private Sub MenzeiShiireCompute(ByVal targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal isKarikata As Boolean, ByVal isAdd As Boolean, ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData), Optional ByVal compRow As DataRow = Nothing)
        ' The sign lets ShiwakeUpdate remove an old contribution with the same arithmetic it used
        ' to add it.
        Dim flg As Decimal = If(isAdd, 1, -1)
        Dim kazeikbn As Integer
        Dim seikyuKbn As String
        Dim zeiritsuKbn As String
        Dim shohizeigakuName As String
        Dim furikeagakuName As String

        If isKarikata Then
            kazeikbn = targetRow.KariKazeiKbn
            seikyuKbn = targetRow.KariSeikyuKbn
            zeiritsuKbn = targetRow.KariZeiritsuKbn
            shohizeigakuName = "KariShohizeigaku"
            furikeagakuName = "KariFurikaegaku"
        Else
            kazeikbn = targetRow.KashiKazeiKbn
            seikyuKbn = targetRow.KashiSeikyuKbn
            zeiritsuKbn = targetRow.KashiZeiritsuKbn
            shohizeigakuName = "KashiShohizeigaku"
            furikeagakuName = "KashiFurikaegaku"
        End If

        Dim seikyuKbnItem As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn)

        ' Only a category with ControlKbn "3" contributes; any other category, or one missing from
        ' seikyuKbnData, leaves the totals unchanged. Remarks holds the rate as a percentage in
        ' text, and CDec throws if that text is not numeric.
        If seikyuKbnItem Is Nothing = False AndAlso seikyuKbnItem.ControlKbn = "3" Then
            Dim zeiritu = CDec(seikyuKbnItem.Remarks) / 100D
            Dim shohizeigaku As Decimal
            Dim furikaekingaku As Decimal

            If compRow Is Nothing Then
                Dim CompRows As DataRow() = menzeiShiireData.Tables(0).Select(String.Format("ZeiritsuKbn='{0}' AND KazeiKbn={1}", zeiritsuKbn, kazeikbn))
                If CompRows Is Nothing OrElse CompRows.Count = 0 Then
                    MenzeiShiireAddRow(compRow, zeiritsuKbn, kazeikbn)
                Else
                    compRow = CompRows(0)
                End If
            End If
            Dim kingaku As Decimal
            If isKarikata Then
                kingaku = targetRow.KariKariBaraiShohizei
                ' When this side's account is the one given by KaribaraiShohizeiNaibuID, the
                ' entry's whole Kingaku is counted instead of its KariBaraiShohizei.
                If targetRow.KariKamokuNaibuID = KaribaraiShohizeiNaibuID Then
                    kingaku = targetRow.Kingaku
                End If
            Else
                kingaku = targetRow.KashiKariBaraiShohizei
                If targetRow.KashiKamokuNaibuID = KaribaraiShohizeiNaibuID Then
                    kingaku = targetRow.Kingaku
                End If

            End If

            ' The Shohizeigaku columns accumulate the counted amount itself; the local
            ' shohizeigaku only serves to derive the transfer amount.
            compRow(shohizeigakuName) = CDec(compRow(shohizeigakuName)) + kingaku * flg
            ' The transfer amount works out to the rounded product of the amount and the rate. For
            ' example, 1,000 at a rate of 0.8 gives 800 transferred and 200 remaining.
            If "0".Equals(ShohizeigakuHasuShori) Then
                shohizeigaku = kingaku - Math.ToHalfAjust(kingaku * (zeiritu), 0)
            ElseIf "1".Equals(ShohizeigakuHasuShori) Then
                shohizeigaku = kingaku - Math.RoundDown(kingaku * (zeiritu), 0)
            Else
                shohizeigaku = kingaku - Math.RoundUp(kingaku * (zeiritu), 0)
            End If
            furikaekingaku = kingaku - shohizeigaku

            compRow(furikeagakuName) = CDec(compRow(furikeagakuName)) + furikaekingaku * flg
        End If
    End Sub

    ''' <summary>
    ''' Brings one entry's contribution up to date. If the snapshot differs in a counted field, the
    ''' old values are subtracted, the snapshot is refreshed and the current values are added on
    ''' both sides.
    ''' </summary>
    Private Sub ShiwakeUpdate(ByVal TanitsuUIKanriID As Integer)
        Dim beforeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = beforeShiwakeData.C_ZaiTannitsuInfo.FindByTanitsuUIKanriID(TanitsuUIKanriID)
        Dim currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = resourceData.C_ZaiTannitsuInfo.FindByTanitsuUIKanriID(TanitsuUIKanriID)
        Dim isModify As Boolean = False
        Dim zaiFwShouhizeiSetting = New ZaiShohizeiSetting(shiwakeInputBaseDataHolder.CmmKomonsakiInfo, shiwakeInputBaseDataHolder.BasicInfo, shiwakeInputBaseDataHolder.CmmKomonsakiEarlyShohizeiInfo)
        If Not beforeRow Is Nothing Then
            ' Only these fields start a recount; edits to any other column leave the totals and
            ' the snapshot as they are.
            For Each item As String In New String() {"KariKariBaraiShohizei",
                                                 "KashiKariBaraiShohizei",
                                                 "Kingaku",
                                                "DeleteKbn",
                                                "KariZeiritsuKbn",
                                                "KashiZeiritsuKbn",
                                                "KariSeikyuKbn",
                                                "KashiSeikyuKbn",
                                                "KariKazeiKbn",
                                                "KashiKazeiKbn",
                                                "KariKamokuNaibuID",
                                                "KashiKamokuNaibuID",
                                                "DenpyoDate"}
                If Not currentRow.Item(item).Equals(beforeRow.Item(item)) Then
                    isModify = True
                    Exit For
                End If
            Next
            If isModify Then
                'インボイス区分の取得
                Dim seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, beforeRow.DenpyoDate, True, True)

                ' Old values are subtracted only if they were counted, meaning the row was not
                ' deleted and not tax-exempt on its old date.
                If beforeRow.DeleteKbn = False AndAlso zaiFwShouhizeiSetting.GetShohizeiSetting(beforeRow.DenpyoDate).IsMenzei = False Then
                    MenzeiShiireCompute(beforeRow, 1, 0, seikyuKbnData)
                    MenzeiShiireCompute(beforeRow, 0, 0, seikyuKbnData)
                End If
                ' The snapshot is refreshed even when nothing was subtracted, so the next
                ' comparison starts from the current values.
                beforeRow.ItemArray = currentRow.ItemArray
            End If
        Else
            ' An entry missing from the snapshot was added after load or fell outside the load
            ' filter. It is recorded now with nothing to subtract, and MenzeiShiireCompute still
            ' counts only ControlKbn "3" sides.
            Dim newBeforeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = beforeShiwakeData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
            newBeforeRow.ItemArray = currentRow.ItemArray
            beforeShiwakeData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newBeforeRow)
            isModify = True
        End If
        ' The current values are added only if the row is not deleted and its date is not
        ' tax-exempt, which matches the checks used when subtracting.
        If isModify = True AndAlso (currentRow.DeleteKbn = False) AndAlso zaiFwShouhizeiSetting.GetShohizeiSetting(currentRow.DenpyoDate).IsMenzei = False Then
            'インボイス区分の取得
            Dim seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(UserContext, currentRow.DenpyoDate, True, True)
            MenzeiShiireCompute(currentRow, 1, 1, seikyuKbnData)
            MenzeiShiireCompute(currentRow, 0, 1, seikyuKbnData)
        End If
        '仮払消費税額+
        For Each oRowBase As DataRow In menzeiShiireData.Tables(0).Rows
            ' Every row's net is recomputed, because the subtractions and additions above may have
            ' touched several total rows.
            oRowBase("FurikaegakuTotal") = CType(oRowBase("KariFurikaegaku"), Decimal) - CType(oRowBase("KashiFurikaegaku"), Decimal)
        Next
    End Sub

End Class
