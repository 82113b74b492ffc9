' Turns what is typed in the entry area into stored journal rows. GetInputAreaChoboDenpyo fills a
' book row from the controls, and GetInputAreaTannitsuDenpyo converts that row and copies it onto
' a single-entry row. AddInputDenpyo, UpdateInputDenpyo and RecoveryShiwakeDenpyo mark that row,
' then send the whole TannitsuInfoDs to ZaiSwSuitochoLogicGW. The dataset the gateway returns
' replaces the form's copy. All of them share ShiwakeInterfaceData, targetUIKanriID,
' targetDenpyoIndex, IsAddedBunsan and the six debit/credit amount fields.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.NullDateEncode

Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " 有効データのコントロール設定 "

    ''' <summary>
    ''' 伝票データの復元を行います。(3階層で使用)
    ''' </summary>
    Private Sub RecoveryShiwakeDenpyo(Optional ByVal targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing)

        ' The row to restore is the one passed in or, failing that, the single-entry row found by
        ' the current entry's ChoboUIKanriID; it is used without a null check, so a match must
        ' exist.
        Dim targetTannitsuDenpyoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        If targetRow Is Nothing Then
            targetTannitsuDenpyoRow = FindTannitsuDenpyo(CurrentShiwakeDenpyo.ChoboUIKanriID)
        Else
            targetTannitsuDenpyoRow = targetRow
        End If
        ' Restoring clears the delete flag and its name and sets ActionKbn "1", the same value the
        ' edit path uses. SakuseiKbn becomes "0" when MainInputKbn or SubInputKbn is set,
        ' otherwise "1".
        targetTannitsuDenpyoRow.DeleteKbn = False
        targetTannitsuDenpyoRow.SetDeleteKbnNameNull()
        targetTannitsuDenpyoRow.ActionKbn = "1"
        If MainInputKbn OrElse SubInputKbn Then
            targetTannitsuDenpyoRow.SakuseiKbn = "0"
        Else
            targetTannitsuDenpyoRow.SakuseiKbn = "1"
        End If

        ' KoshinKbn is written only when it is null, so a stored value survives; the add path
        ' fills "0" here instead of "1".
        If targetTannitsuDenpyoRow.IsKoshinKbnNull Then
            targetTannitsuDenpyoRow.KoshinKbn = "1"
        End If

        ' The book table is searched by ChoboUIKanriID using the row's TanitsuUIKanriID, so both
        ' tables share the key; if no book row matches, only the single-entry row changes.
        Dim targetChoboDenpyoRow As CZaiChoboInfoData.C_ZaiChoboInfoRow
        targetChoboDenpyoRow = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.FindByChoboUIKanriID(targetTannitsuDenpyoRow.TanitsuUIKanriID)
        If targetChoboDenpyoRow IsNot Nothing Then
            targetChoboDenpyoRow.NDeleteKbn = targetTannitsuDenpyoRow.NDeleteKbn
            targetChoboDenpyoRow.NDeleteKbnName = targetTannitsuDenpyoRow.NDeleteKbnName
            targetChoboDenpyoRow.NActionKbn = targetTannitsuDenpyoRow.NActionKbn
        End If

        ' Passing False for isSetUIKanriID leaves targetUIKanriID, targetDenpyoIndex and the data
        ' view as they were; IsAddedBunsan is still set.
        CallEntryTempTannitsuInfoEditData(False, False)

    End Sub

    ''' <summary>
    ''' 追加の入力データをTannitsuInfoに格納します。
    ''' </summary>
    Private Sub AddInputDenpyo()

        ' The row comes from the table's factory but is not yet in the table;
        ' GetInputAreaTannitsuDenpyo fills it in place and returns the same object.
        Dim newTannitsuDenpyoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        newTannitsuDenpyoRow = GetInputAreaTannitsuDenpyo(newTannitsuDenpyoRow)
        ' Serial number and UI management ID are each one past the current maximum, e.g. a largest
        ' serial of 12 gives 13; being set after the input-area copy, these are the values the row
        ' keeps.
        newTannitsuDenpyoRow.SerialNumber = GetMaxSerialNumber() + 1
        newTannitsuDenpyoRow.TanitsuUIKanriID = GetMaxTannitsuUIKanriID() + 1
        newTannitsuDenpyoRow.DeleteKbn = False
        newTannitsuDenpyoRow.SetDeleteKbnNameNull()
        ' ActionKbn "0" and ModeKbn "0" are set only on this add path, while edit and restore use
        ' ActionKbn "1".
        newTannitsuDenpyoRow.ActionKbn = "0"
        newTannitsuDenpyoRow.InputStyleKbn = "1"
        newTannitsuDenpyoRow.ModeKbn = "0"
        If MainInputKbn OrElse SubInputKbn Then
            newTannitsuDenpyoRow.SakuseiKbn = "0"
        Else
            newTannitsuDenpyoRow.SakuseiKbn = "1"
        End If

        If newTannitsuDenpyoRow.IsKoshinKbnNull Then
            newTannitsuDenpyoRow.KoshinKbn = "0"
        End If
        '消費税計算求め直し準備
        newTannitsuDenpyoRow.KariHasseigaku = kariHasseigaku
        newTannitsuDenpyoRow.KariKariUkeShohizei = kariKariUkeShohizei
        newTannitsuDenpyoRow.KariKariBaraiShohizei = kariKariBaraiShohizei
        newTannitsuDenpyoRow.KashiHasseigaku = kashiHasseigaku
        newTannitsuDenpyoRow.KashiKariUkeShohizei = kashiKariUkeShohizei
        newTannitsuDenpyoRow.KashiKariBaraiShohizei = kashiKariBaraiShohizei

        ' Add appends the row at the end and Insert places it at the current entry's position; in
        ' any other mode neither branch runs.
        If CurrentInputAreaMode = InputAreaMode.Add Then

            '追加していく形なので単純にSerialを追加する部分で加算すれば問題ない
            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newTannitsuDenpyoRow)

            '列順を比較用伝票に登録する(処理中は複合伝票表示をOFFにしておく)
            ShiwakeInterfaceData.Hyojikeishiki = 0
            ' Numbering runs with Hyojikeishiki at 0, which is set back to 1 after the call; Add
            ' passes 0 as the sort number, Insert the current entry's InputSortNumber.
            Dim gw As New ZaiSwShiwakeInputLogicGW
            ShiwakeInterfaceData = gw.GetInputOrderNumberingDBLess(Me.UserContext, _
                                                                            KiKbn, _
                                                                            0, _
                                                                            ShiwakeInterfaceData, _
                                                                            Me.jigyoNendoData, BunsanMaxInputSortNumber)
            ShiwakeInterfaceData.Hyojikeishiki = 1
            ' Add records the target by its new ID with index -1, whereas Insert records the
            ' position it used.
            Me.targetUIKanriID = newTannitsuDenpyoRow.TanitsuUIKanriID
            Me.targetDenpyoIndex = -1

        ElseIf CurrentInputAreaMode = InputAreaMode.Insert Then

            ' Both values are read before the insert. InsertAt puts the new row at that index and
            ' moves the current entry's row down one place; e.g. index 4 leaves the new row at 4
            ' and the old one at 5.
            Dim inputSortNumber As Integer = CurrentShiwakeDenpyo.InputSortNumber
            Dim targetIndex As Integer = GetTannitsuDenpyoIndex(CurrentShiwakeDenpyo.ChoboUIKanriID)

            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Rows.InsertAt(newTannitsuDenpyoRow, targetIndex)

            '列順を比較用伝票に登録する(処理中は複合伝票表示をOFFにしておく)
            ShiwakeInterfaceData.Hyojikeishiki = 0
            Dim gw As New ZaiSwShiwakeInputLogicGW
            ShiwakeInterfaceData = gw.GetInputOrderNumberingDBLess(Me.UserContext, _
                                                                            KiKbn, _
                                                                            inputSortNumber, _
                                                                            ShiwakeInterfaceData, _
                                                                            Me.jigyoNendoData, BunsanMaxInputSortNumber)

            ' 差分を取得する際の不具合対策(20110726)
            Dim addTannitsuInfoData As CZaiTannitsuInfoData = ShiwakeInterfaceData.TannitsuInfoDs.GetChanges(DataRowState.Modified)
            ' GetChanges(Modified) returns Nothing when no row is in the Modified state. Rows in
            ' the Added state, such as the one just inserted, are not included. Each renumbered
            ' row's sort number is copied onto the book row with the same ID, so the book table
            ' follows the new order.
            If addTannitsuInfoData IsNot Nothing Then
                For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In addTannitsuInfoData.C_ZaiTannitsuInfo.Rows
                    Dim targetChoboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.FindByChoboUIKanriID(row.TanitsuUIKanriID)
                    If targetChoboRow IsNot Nothing Then
                        targetChoboRow.InputSortNumber = row.InputSortNumber
                    End If
                Next
            End If

            ShiwakeInterfaceData.Hyojikeishiki = 1

            ' The insert position becomes the target index; targetUIKanriID is not changed on this
            ' path.
            Me.targetDenpyoIndex = targetIndex

        End If

        ' Both modes end in the gateway call that replaces TannitsuInfoDs and refreshes the view.
        CallEntryTempTannitsuInfoAddData()

    End Sub

    ''' <summary>
    ''' 更新した編集データをTannitsuInfoに格納します。
    ''' </summary>
    Private Sub UpdateInputDenpyo(Optional ByVal isFusenOnly As Boolean = False)

        ' The row to edit is found by the current entry's ID and filled from the input area in
        ' place; no null check is made.
        Dim targetRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = FindTannitsuDenpyo(CurrentShiwakeDenpyo.ChoboUIKanriID)
        targetRow = GetInputAreaTannitsuDenpyo(targetRow)

        ' Saving an edited row clears its delete flag and name if it was marked deleted.
        If targetRow.DeleteKbn Then
            targetRow.DeleteKbn = False
            targetRow.SetDeleteKbnNameNull()
        End If
        targetRow.ActionKbn = "1"
        If MainInputKbn OrElse SubInputKbn Then
            targetRow.SakuseiKbn = "0"
        Else
            targetRow.SakuseiKbn = "1"
        End If

        ' A null KoshinKbn becomes "1", as in RecoveryShiwakeDenpyo.
        If targetRow.IsKoshinKbnNull Then
            targetRow.KoshinKbn = "1"
        End If
        '消費税計算求め直し準備
        targetRow.KariHasseigaku = kariHasseigaku
        targetRow.KariKariUkeShohizei = kariKariUkeShohizei
        targetRow.KariKariBaraiShohizei = kariKariBaraiShohizei
        targetRow.KashiHasseigaku = kashiHasseigaku
        targetRow.KashiKariUkeShohizei = kashiKariUkeShohizei
        targetRow.KashiKariBaraiShohizei = kashiKariBaraiShohizei

        ' isFusenOnly is passed through, and isSetUIKanriID keeps its default True, so the
        ' selection moves to the current entry and the view is reset.
        CallEntryTempTannitsuInfoEditData(isFusenOnly)

    End Sub

    ''' <summary>
    ''' 貸借一致データを追加します。
    ''' </summary>
    Private Sub CallEntryTempTannitsuInfoAddData()

        ' The fiscal-year range comes from the first jigyoNendoData entry whose KiKbn equals the
        ' form's KiKbn; if none matches, both dates keep DateTime's default value.
        Dim startJigyoNendo As DateTime
        Dim endJigyoNendo As DateTime
        For Each d As ZaiFw6JigyoNendoData In Me.jigyoNendoData
            If d.KiKbn = KiKbn Then
                startJigyoNendo = d.FromJigyoNendo
                endJigyoNendo = d.ToJigyoNendo
                Exit For
            End If
        Next

        ' MainInputKbn and SubInputKbn are combined into one flag, and the returned dataset
        ' replaces TannitsuInfoDs before the view is rebuilt.
        Dim gw As New ZaiSwSuitochoLogicGW
        Me.ShiwakeInterfaceData.TannitsuInfoDs = _
                gw.EntryTempTannitsuInfoAddData(Me.UserContext, _
                                                Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                                                startJigyoNendo, _
                                                endJigyoNendo, _
                                                MainInputKbn Or SubInputKbn, _
                                                ZaiFwUIUtil.IsMultiUserEnable)

        ReSetShiwakeDataView()
        IsAddedBunsan = True

    End Sub

    ''' <summary>
    ''' 貸借一致データを更新します。
    ''' </summary>
    Private Sub CallEntryTempTannitsuInfoEditData(Optional ByVal isFusenOnly As Boolean = False, _
                                                  Optional ByVal isSetUIKanriID As Boolean = True)

        ' The returned dataset replaces TannitsuInfoDs before the target lookup below reads the
        ' book table.
        Dim gw As New ZaiSwSuitochoLogicGW
        Me.ShiwakeInterfaceData.TannitsuInfoDs = _
                gw.EntryTempTannitsuInfoEditData(Me.UserContext, _
                                                Me.ShiwakeInterfaceData.TannitsuInfoDs, _
                                                isFusenOnly)

        If isSetUIKanriID Then
            Me.targetUIKanriID = CurrentShiwakeDenpyo.ChoboUIKanriID
            ' Linear search for the first book row with the current entry's ID; if none matches,
            ' targetDenpyoIndex keeps its previous value.
            For i As Integer = 0 To Me.ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.Count - 1
                If Me.targetUIKanriID = Me.ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo(i).ChoboUIKanriID Then
                    Me.targetDenpyoIndex = i
                    Exit For
                End If
            Next
            ReSetShiwakeDataView()
        End If

        ' Set whether or not the target and view were reset.
        IsAddedBunsan = True

    End Sub

#End Region

#Region " 格納用データメソッド "

    ''' <summary>
    ''' 帳簿データを作成します。
    ''' </summary>
    Private Function GetInputAreaChoboDenpyo(ByVal rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow, _
                                             Optional ByVal isBunri As Boolean = False) _
                                             As CZaiChoboInfoData.C_ZaiChoboInfoRow

        With rowChobo

            ' Month 13 gives KessanKbn "2" with Tsukisu 13 whatever txtKessanKbn holds. Other
            ' months give "1" when txtKessanKbn shows "決" and "0" otherwise, with Tsukisu computed
            ' by GetTsukisu from month and day.
            If Me.txtDenpyoDateMonth.CalculateValue = 13 Then
                .KessanKbn = "2"        ' ZaiFwConst.KessanKbn_Month13
                .KessanKbnName = "決"
                .Tsukisu = 13
            ElseIf Me.txtDenpyoDateMonth.CalculateValue <> 13 AndAlso Me.txtKessanKbn.Text = "決" Then
                .KessanKbn = "1"        ' ZaiFwConst.KessanKbn_Kessan
                .KessanKbnName = "決"
                .Tsukisu = GetTsukisu(CInt(Me.txtDenpyoDateMonth.CalculateValue), CInt(Me.txtDenpyoDateDay.CalculateValue))
            Else
                .KessanKbn = "0"
                .SetKessanKbnNameNull()
                .Tsukisu = GetTsukisu(CInt(Me.txtDenpyoDateMonth.CalculateValue), CInt(Me.txtDenpyoDateDay.CalculateValue))
            End If

            ' DBValue results are stored as they come, DBNull included.
            .NDenpyoNumber = Me.txtDenpyoNumber.DBValue

            ' The year comes from GetDenpyoDateNenGappi, while month and day are stored from the
            ' text boxes' DBValue.
            Dim denpyoDate As DateTime = Me.GetDenpyoDateNenGappi()

            .DenpyoYear = denpyoDate.Year
            .NDenpyoMonth = Me.txtDenpyoDateMonth.DBValue
            .NDenpyoDay = Me.txtDenpyoDateDay.DBValue
            .DenpyoDate = denpyoDate

            .NNaibuTorihikiKbn = Me.chkNaibuTorihikiKbn.Checked

            .NAiteKamokuNaibuID = Me.uclAitekataKamokuCode.GetNaibuIDDBValue()
            .NAiteKamokuCode = Me.uclAitekataKamokuCode.DBValue
            .NAiteKamokuName = Me.txtAitekataKamokuHyojiName.Text

            ' 相手方科目区分
            Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclAitekataKamokuCode.GetSelectRow
            ' Partner sub-account fields are copied only when an account row is selected and
            ' allows sub-accounts. Otherwise they are reset to 0 and DBNull, so no value from an
            ' earlier account remains.
            If Not row Is Nothing AndAlso row.HojoShiyoKbn Then
                .NAiteHojoNaibuID = NInt(Me.uclAitekataHojoCode.GetNaibuIDDBValue())
                .NAiteHojoCode = Me.uclAitekataHojoCode.DBValue
                .NAiteHojoName = Me.txtAitekataHojoHyojiName.Text
            Else
                .NAiteHojoNaibuID = 0
                .NAiteHojoCode = DBNull.Value
                .NAiteHojoName = DBNull.Value
            End If

            ' --- 相手先部門が入力可能の場合 ---
            If (Me.IsUseBumon OrElse Me.IsUseProject) Then
                ' Partner department fields are written only when departments or projects are in
                ' use; otherwise the row keeps what it had.
                .NAiteBumonNaibuID = Me.uclAitekataBumonCode.GetNaibuIDDBValue()
                .NAiteBumonCode = Me.uclAitekataBumonCode.DBValue
            End If

            ' --- 消費税管理機能使用時 ---
            Dim targetDate As Date?
            ' targetDate is passed to IsUseShohizei without being assigned here.
            If Me.IsUseShohizei(targetDate) Then

                .NAiteInputKbn = Me.uclAitekataInputKbn.DBValue
                .NAiteInputKbnName = Me.uclAitekataInputKbn.GetInputKbnName()
                .NAiteZeiritsuKbn = Me.uclAitekataZeiritsuKbn.DBValue
                ' The rate name is nulled when the partner rate is DBNull or "0", otherwise the
                ' guide's display text is used.
                If Me.uclAitekataZeiritsuKbn.DBValue Is DBNull.Value OrElse _
                    Me.uclAitekataZeiritsuKbn.DBValue.ToString() = "0" Then
                    .SetAiteZeiritsuKbnNameNull()
                Else
                    .NAiteZeiritsuKbnName = Me.uclAitekataZeiritsuKbn.DisplayText
                End If
                .NAiteKazeiKbn = Me.uclAitekataKazeiKbn.DBValue
                .NAiteKazeiKbnName = Me.uclAitekataKazeiKbn.GetKazeiKbnName()
                .NAiteSeikyuKbn = Me.uclAitekataSeikyuKbn.DBValue
                .NAiteSeikyuKbnName = Me.uclAitekataSeikyuKbn.GetSeikyuKbnName()

                ' Book-side codes come from the form's fields, each falling back to a fixed value
                ' when the field is DBNull.
                .NChoboInputKbn = If(Me.choboInputKbn Is DBNull.Value, "0", choboInputKbn)
                .NChoboZeiritsuKbn = If(Me.choboZeiritsuKbn Is DBNull.Value, "0", choboZeiritsuKbn)
                .NChoboKazeiKbn = If(Me.choboKazeiKbn Is DBNull.Value, 0, choboKazeiKbn)
                .NChoboSeikyuKbn = If(Me.choboSeikyuKbn Is DBNull.Value, "2", choboSeikyuKbn)

                ' 調整なしの場合には、旧課税区分を設定してはいけない
                Dim targetRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

                If .IsChoboInputKbnNull Then
                    .SetChoboInputKbnNameNull()
                Else
                    ' The guide row is used without a null check, so every stored input code must
                    ' exist in the guide.
                    targetRow = Me.ShohizeiGuide.GetInputSelectRow(.ChoboInputKbn)
                    .ChoboInputKbnName = targetRow.KbnNameItemName3
                End If

                Dim zeiritsuRow As ZaiFwZeiritsuListData
                If .IsChoboZeiritsuKbnNull Then
                    .SetChoboZeiritsuKbnNameNull()
                Else
                    zeiritsuRow = Me.ShohizeiGuide.GetZeiritsuSelectRow(.ChoboZeiritsuKbn)
                    ' With no rate row or rate code "0" the name is null, and code "9" uses
                    ' ZeiritsuName. Any other code is formatted with a "軽" prefix for reduced
                    ' rates, e.g. a reduced 8 gives "軽8%" and a plain 6.3 gives "6.3%". The
                    ' Replace strips a decimal point left directly before the percent sign.
                    If zeiritsuRow Is Nothing OrElse zeiritsuRow.ZeiritsuKbn = "0" Then
                        .SetChoboZeiritsuKbnNameNull()
                    Else
                        If zeiritsuRow.ZeiritsuKbn = "9" Then
                            .ChoboZeiritsuKbnName = zeiritsuRow.ZeiritsuName
                        Else
                            ' 2010/06/15
                            .ChoboZeiritsuKbnName = String.Format("{0}{1:##.##}%", If(zeiritsuRow.IsReducedTax, "軽", ""), zeiritsuRow.Zeiritsu).Replace(".%", "%")
                        End If
                    End If
                End If

                Dim kazeiRow As ZaiFwKazeiKbnData
                If .IsChoboKazeiKbnNull Then
                    .SetChoboKazeiKbnNameNull()
                Else
                    ' Like the input-code lookup, the taxation row is dereferenced without a
                    ' check.
                    kazeiRow = Me.ShohizeiGuide.GetKazeiSelectRow(.ChoboKazeiKbn)
                    .ChoboKazeiKbnName = kazeiRow.HyojiName1
                End If

                Dim seikyuRow As ZaiFwSeikyuKbnData
                If .IsChoboSeikyuKbnNull Then
                    .SetChoboSeikyuKbnNameNull()
                Else
                    ' The list is rebuilt for the entry's date before the search; if no code
                    ' matches, the name is nulled.
                    UpdateSeikyuKbnData(denpyoDate)
                    seikyuRow = Me.SeikyuKbnData.FirstOrDefault(Function(r) r.SeikyuKbn = .ChoboSeikyuKbn)
                    If Not seikyuRow Is Nothing Then
                        .ChoboSeikyuKbnName = seikyuRow.HyojiName
                    Else
                        .SetChoboSeikyuKbnNameNull()
                    End If
                End If

            Else

                ' With tax management off, defaults come from CallShohizeiKbnDefault, given a
                ' one-row dataset holding the office, the client and serial 0.
                Dim setDefaultDs As New ZaiShiwakeDenpyoData
                Dim newShiwakeDenpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = setDefaultDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                newShiwakeDenpyoRow.JimushoID = Me.UserContext.JimushoID
                newShiwakeDenpyoRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                newShiwakeDenpyoRow.SerialNumber = 0
                setDefaultDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(newShiwakeDenpyoRow)

                Dim setDefaultOutput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = Me.CallShohizeiKbnDefault(setDefaultDs)

                ' When the book account is on the credit side, the book takes the credit defaults
                ' and the partner the debit ones; otherwise the sides are swapped.
                If Me.ChoboKamokuKariKashiKbn.Equals(KariKashiKbn.Kashi) Then
                    .ChoboInputKbn = setDefaultOutput.KashiInputKbn
                    .ChoboKazeiKbn = setDefaultOutput.KashiKazeiKbn
                    .ChoboSeikyuKbn = setDefaultOutput.KashiSeikyuKbn
                    .ChoboZeiritsuKbn = setDefaultOutput.KashiZeiritsuKbn

                    .AiteInputKbn = setDefaultOutput.KariInputKbn
                    .AiteKazeiKbn = setDefaultOutput.KariKazeiKbn
                    .AiteSeikyuKbn = setDefaultOutput.KariSeikyuKbn
                    .AiteZeiritsuKbn = setDefaultOutput.KariZeiritsuKbn
                Else
                    .ChoboInputKbn = setDefaultOutput.KariInputKbn
                    .ChoboKazeiKbn = setDefaultOutput.KariKazeiKbn
                    .ChoboSeikyuKbn = setDefaultOutput.KariSeikyuKbn
                    .ChoboZeiritsuKbn = setDefaultOutput.KariZeiritsuKbn

                    .AiteInputKbn = setDefaultOutput.KashiInputKbn
                    .AiteKazeiKbn = setDefaultOutput.KashiKazeiKbn
                    .AiteSeikyuKbn = setDefaultOutput.KashiSeikyuKbn
                    .AiteZeiritsuKbn = setDefaultOutput.KashiZeiritsuKbn
                End If

            End If

            .NTekiyo = Me.uclTekiyo.DBValue

            ' --- 特例摘要を使用する場合 ---
            .NTokureiName = Me.txtKakuchoTekiyo.DBValue

            .NFusenTitle = Me.uclFusen.ClipNoteTitleText
            .NFusenText = Me.uclFusen.ClipNoteText
            ' White, Pink, Blue and Yellow set color codes "0" to "3" and clear the delete flag,
            ' and Delete nulls the color and sets the flag. All other color types leave both
            ' fields unchanged.
            Select Case uclFusen.ClipNoteColorType

                Case ZaiFwConst.ClipNoteColorType.White
                    .FusenColorKbn = "0"        'ZaiBmConst.ShiwakeFusenColorKbn.White
                    .FusenDeleteKbn = False
                Case ZaiFwConst.ClipNoteColorType.Pink
                    .FusenColorKbn = "1"        'ZaiBmConst.ShiwakeFusenColorKbn.Pink
                    .FusenDeleteKbn = False
                Case ZaiFwConst.ClipNoteColorType.Blue
                    .FusenColorKbn = "2"        'ZaiBmConst.ShiwakeFusenColorKbn.Blue
                    .FusenDeleteKbn = False
                Case ZaiFwConst.ClipNoteColorType.Yellow
                    .FusenColorKbn = "3"        'ZaiBmConst.ShiwakeFusenColorKbn.Yellow
                    .FusenDeleteKbn = False
                Case ZaiFwConst.ClipNoteColorType.NoData
                    'フリップノート無し
                Case ZaiFwConst.ClipNoteColorType.Cream
                    'フリップノート無し
                Case ZaiFwConst.ClipNoteColorType.LightPink
                    'フリップノート無し
                Case ZaiFwConst.ClipNoteColorType.CreamGreen
                    'フリップノート無し
                Case ZaiFwConst.ClipNoteColorType.LightPurple
                    'フリップノート無し
                Case ZaiFwConst.ClipNoteColorType.Delete    '削除する付箋
                    .SetFusenColorKbnNull()
                    .FusenDeleteKbn = True

            End Select

            ' --- 確認マーク ---
            Dim kakuninMarkNaibuID As Integer = Me.uclKakuninMark.GetKakuninMarkNaibuID
            ' -1 means no mark, so the mark ID and name are both nulled; otherwise the ID is read
            ' again from the control.
            If kakuninMarkNaibuID.Equals(-1) Then
                .SetKakuninMarkNaibuIDNull()
                .SetKakuninMarkNameNull()
            Else
                .NKakuninMarkNaibuID = Me.uclKakuninMark.GetKakuninMarkNaibuID()
                .NKakuninMarkName = Me.uclKakuninMark.DBValue
            End If

            ' True when either side's InputKbn is "1".
            Dim isContainZeikomi As Boolean = IIf((.AiteInputKbn = "1" OrElse .ChoboInputKbn = "1"), True, False)

            ' --- 税込金額 ---
            If Me.txtZeinukiKingaku.Visible AndAlso isContainZeikomi AndAlso Not isBunri Then

                If Not Me.txtNyukingaku.DBValue.Equals(DBNull.Value) Then
                    .NNyukinKingaku = Me.txtZeinukiKingaku.DBValue
                End If
                If Not Me.txtShukkingaku.DBValue.Equals(DBNull.Value) Then
                    .NShukkinKingaku = Me.txtZeinukiKingaku.DBValue
                End If

            Else

                .NNyukinKingaku = Me.txtNyukingaku.DBValue
                .NShukkinKingaku = Me.txtShukkingaku.DBValue

            End If

            .NShohizeiTorihikiKbn = Me.txtShohizeiKbn.DBValue
            .NShohizeiKingaku = Me.txtShohizeigaku.DBValue

            ' InputStyleKbn gets "1" only when it is still null.
            If .IsInputStyleKbnNull Then
                .InputStyleKbn = "1"
            End If

            ' New rows, and the case with no current entry, take the omit flag from the first
            ' basic-info row; edited rows keep the current entry's flag.
            If CurrentInputAreaMode = InputAreaMode.Add OrElse
                CurrentInputAreaMode = InputAreaMode.Insert OrElse
                CurrentShiwakeDenpyo Is Nothing Then

                .IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
            Else
                .NIsZeigakuDenpyoOmit = CurrentShiwakeDenpyo.NIsZeigakuDenpyoOmit
            End If
            ' The tax counts as overwritten only when the box allows overwriting, has been
            ' overwritten and is not read-only.
            .IsZeigakuOverWrite = (txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.IsOverWrite AndAlso Not txtShohizeigaku.ReadOnly)

            '消費税
            '無税課税区分でも税込み入力は可能
            If Not .IsZeigakuOverWrite AndAlso .IsZeigakuDenpyoOmit Then
                ' With omission on and no overwrite, the flag is forced True when either side is
                ' "1", an amount is nonzero, the tax is 0 and neither taxation code is in
                ' KazeiKbnKamotsuList. E.g. a 5000 deposit with 0 tax and unlisted codes.
                If .AiteInputKbn = "1" OrElse .ChoboInputKbn = "1" Then
                    If Not .NyukinKingaku = 0 OrElse Not .ShukkinKingaku = 0 Then
                        If .ShohizeiKingaku = 0 AndAlso
                            Not Me.KazeiKbnKamotsuList.Contains(.ChoboKazeiKbn) AndAlso
                            Not Me.KazeiKbnKamotsuList.Contains(.AiteKazeiKbn) Then
                            .IsZeigakuOverWrite = True
                        End If
                    End If
                End If
            End If

        End With

        ' The same row object that was passed in is returned, now filled.
        Return rowChobo

    End Function

    ''' <summary>
    ''' パラメータの指定したオブジェクトに格納用データを設定します。
    ''' </summary>
    Private Function GetInputAreaTannitsuDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        ' --- 帳簿用行を作成 ---
        Dim rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow
        ' Add and Insert start from a fresh book row carrying the target's serial. Other modes
        ' convert the stored single-entry row, so fields the input area does not set keep their
        ' stored values.
        If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
            rowChobo = NewChoboDenpyoRow(False)
            rowChobo.NSerialNumber = rowTannitsu.NSerialNumber
        Else
            rowChobo = ConvertTannitsuToChoboRow(rowTannitsu)
        End If

        ' --- 入力の格納 ---
        rowChobo = GetInputAreaChoboDenpyo(rowChobo)

        ' 単日伝票  （コピー先 ← コピー元）
        '行によっては直接指定で（消費税計算時に使用）
        CopyTannitsuDenpyoRow(ConvertChoboToTannitsuRow(rowChobo, rowTannitsu.NDenpyoKanriNumber), rowTannitsu)

        ' The argument object itself is returned after the copy, so callers may assign the result
        ' back to the same variable.
        Return rowTannitsu

    End Function

#End Region

End Class
