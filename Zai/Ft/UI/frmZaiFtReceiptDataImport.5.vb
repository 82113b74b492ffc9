' Handles the F5 and F6 function keys of the receipt import form, in both cases for the journal
' row active in uclShiwakeInput. F5 checks that the row may be mapped, then prepares the row's
' side of the entry (own account) and the opposite side (counterpart account). Both are built from
' the row's debit and credit values and keep only the tax settings that differ from the computed
' defaults. It then opens the mapping dialog on copies of receiptImportData's mapping table. When
' the dialog returns OK, the copy replaces the shared table, the row's mapping serial numbers are
' filled in and isMappingUpdate is set. F6 lists every journal entry in shiwakeDenpyoData that has
' the active row's date, apart from two marker tekiyo values, and shows them in the duplicate
' viewer. Each handler does nothing when its key label is empty or no data row is active, and
' shows any exception as an error message.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase

#Region "変数定義"

#End Region

#Region "プロパティ定義"

#End Region

#Region "イベント"

#Region "Fキーストロークイベント"

    ''' <summary>
    ''' F5キー押下時に発生します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        ' Captured before any check so the Finally block can put the grid cursor back. The refusal
        ' branches below clear it so that the Finally block's IsEmpty check does not undo the cell
        ' move they make.
        Dim posActive As GrapeCity.Win.ElTabelle.MPosition = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition

        Try
            ' An empty F5 label ends the handler before any row is read.
            If uclBaseFunction.F5KeyText = "" Then
                Exit Sub
            End If

            ' An index of -1 means no data row is active, so the handler returns without a
            ' message.
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then

                Dim row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

                ' Rows with ImageType "0" are refused before any other rule is checked.
                If row.ImageType = "0" Then
                    UIUtil.ShowErrorMessage("解析不可のデータはマッピング登録できません。")

                    Exit Sub
                End If

                ' 摘要のみの明細の時、マッピング機能は使用できない
                If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso _
                    row.TradeName.Trim() = String.Empty AndAlso row.IsMappingJiRenbanNull Then

                    ' An accounting-book row with a blank TradeName and no own-account serial has
                    ' nothing to key a mapping on, so it is refused here.
                    UIUtil.ShowErrorMessage("帳簿科目名称が未設定のデータはマッピング登録できません。")

                    Exit Sub

                End If

                ' The refusals are checked in a fixed order: StaticStatus 80 first, then the
                ' shokuchiKanjoRow account on either side, then a missing account code. Only the
                ' first match is reported.
                If row.StaticStatus = 80 Then

                    posActive = Nothing

                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_UserAddShiwakeMapping)

                ElseIf row.KariKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID OrElse row.KashiKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID Then

                    ' The row is refused when either the debit or the credit account ID equals
                    ' shokuchiKanjoRow's account ID.
                    posActive = Nothing

                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_ShokuchiKamokuMapping)

                ElseIf row.KariKamokuCode = String.Empty OrElse row.KashiKamokuCode = String.Empty Then

                    ' The debit code is tested first, so when both codes are empty the cursor
                    ' lands on KariKamokuCode.
                    If row.KariKamokuCode = String.Empty Then
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "KariKamokuCode"
                    Else
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "KashiKamokuCode"
                    End If

                    ' Cleared so the Finally block leaves the cursor on the empty account-code
                    ' cell chosen above.
                    posActive = Nothing

                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_NoSetKamokuMapping)

                Else

                    ' Starts editing, then moves the active cell to FusenButton on the same grid
                    ' row that was active at entry.
                    uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartEditing)
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                    uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = posActive.MRow
                    ' Read again because the active cell moved; the rest of the handler uses this
                    ' row object.
                    row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)
                    ' 該当レコードが特殊処理を行うレコードではない場合、
                    ' マッピングによる自科目仕訳登録処理を行う
                    Using frm As New frmZaiFtSharedMappingJiKamoku

                        ' Two separate copies are made: MappingDataOrigin stays as the baseline,
                        ' and the dialog edits MappingData. receiptImportData is not touched
                        ' unless the dialog returns OK.
                        frm.MappingDataOrigin = DirectCast(Me.receiptImportData.FintechMappingReceiptData.Copy, ZaiSharedImportMappingData)
                        frm.MappingData = DirectCast(Me.receiptImportData.FintechMappingReceiptData.Copy, ZaiSharedImportMappingData)

                        ' 連携種類
                        frm.ServiceType = Me.ServiceType

                        ' 該当レコードがデータ区分が収支の場合、
                        ' 自科目なので収支の場合設定
                        frm.DataClass =
                            ZaiFwConst.StringConstBaseType(Of ZaiFwConst.SharedImport.DataClass).FromString(row.DataClass)

                        ' 摘要のみの場合のエラーに関しては事前にチェックしているので
                        ' 収支のレコードについては支出区分を取得する
                        frm.Payment = _
                            ZaiFwConst.StringConstBaseType(Of ZaiFwConst.SharedImport.Payment).FromString(row.Paymant)


                        ' Client, early consumption-tax, basic-info and tax-rate data are handed
                        ' to the dialog as they are.
                        frm.KomonsakiData = CmmKomonsakiInfo
                        frm.KomonsakiEarlyShohizeiData = CmmKomonsakiEarlyShohizeiInfo
                        frm.BasicInfoData = BasicInfoData
                        frm.ZeiritsuData = uclShiwakeInput.ZeiritsuData

                        '#4553 「InputKbnNameData」の取得
                        frm.InputKbnNameData = uclShiwakeInput.InputKbnNameData

                        '# 3817 インボイス特例の対象科目情報
                        frm.InvoiceTokureiData = uclShiwakeInput.InvoiceTokureiInfoData

                        frm.FintechYosoConvertReceiptData = receiptImportData.FintechYosoConvertReceiptData

                        ' -1 tells the dialog that the row has no own-account mapping yet.
                        frm.JiKamokuRenban = If(row.IsMappingJiRenbanNull, -1, row.MappingJiRenban)

                        ' 選択された相手科目を通番を保持する
                        frm.AiteKamokuRenban = row.MappingAiteRenban

                        '#5184 相手科目情報を取得する
                        frm.RegistAiteKamoku = Nothing

                        '#4481 初期消費税計算区分の設定取得（必要なデータを編集する）
                        '#5195消費税区分の適用日付に伝票日付を設定する
                        Dim shohizeiKbnDefaultData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
                        ' Builds a single voucher row (SerialNumber 0) from the grid row's date,
                        ' accounts, subsidiaries, departments and amount. It is only input for
                        ' CallShohizeiKbnDefault and is not saved here. The row is added to its
                        ' table before its values are set.
                        Dim denpyoData As New ZaiShiwakeDenpyoData
                        Dim denpyoRow = denpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                        denpyoRow.JimushoID = Me.UserContext.JimushoID
                        denpyoRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                        denpyoRow.SerialNumber = 0
                        denpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(denpyoRow)
                        denpyoRow.DenpyoDate = row.DenpyoDate
                        denpyoRow.KariKamokuNaibuID = row.KariKamokuNaibuID
                        denpyoRow.KariHojoNaibuID = row.KariHojoNaibuID
                        denpyoRow.KariBumonNaibuID = row.KariBumonNaibuID
                        denpyoRow.KashiKamokuNaibuID = row.KashiKamokuNaibuID
                        denpyoRow.KashiHojoNaibuID = row.KashiHojoNaibuID
                        denpyoRow.KashiBumonNaibuID = row.KashiBumonNaibuID
                        denpyoRow.Kingaku = row.Kingaku

                        Dim gw As New ZaiFwShohizeiKbnLogicGW
                        Dim zeiritsuList As ZaiFwZeiritsuListData()

                        ' The tax-rate list is fetched for the voucher date. When DenpyoDate is
                        ' the default date, yokkiToDate is used instead.
                        zeiritsuList = gw.GetZeiritsuList(UserContext, Zeiritsu, _
                                                          BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, _
                                                          If(row.DenpyoDate = Nothing, yokkiToDate, row.DenpyoDate))

                        ' The defaults returned here are the baseline: below, each debit or credit
                        ' tax field is copied into a mapping only when the row's value differs
                        ' from these defaults.
                        shohizeiKbnDefaultData = CallShohizeiKbnDefault(denpyoData, zeiritsuList)


                        ' Accounting-book rows pass a single space as the input kind. Every other
                        ' data class passes the row's Paymant value.
                        Dim inputKbn As String = If(row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value, Space(1), row.Paymant)

                        ' 通番が存在する場合は登録済みか確認する
                        If Not row.IsMappingJiRenbanNull Then
                            ' すでに自科目が登録されているかどうか確認する
                            Dim registedRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                                receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping _
                                .FirstOrDefault(Function(rw) rw.Renban = row.MappingJiRenban)
                            ' A serial number with no matching mapping row in receiptImportData is
                            ' cleared, so that the next block builds a new mapping instead of
                            ' pointing at a missing one.
                            If registedRow Is Nothing Then
                                ' レコードが存在しない場合は通番をクリアする
                                row.SetMappingJiRenbanNull()
                            End If

                        End If

                        ' 通番が存在しない場合は新規にマッピングを作成する
                        If row.IsMappingJiRenbanNull Then
                            ' Each field of the new row is then overwritten from the grid row and
                            ' the user context.
                            Dim jiMapping As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                                frm.GetNewMappingRow(-1, inputKbn)
                            jiMapping.JimushoID = Me.UserContext.JimushoID
                            jiMapping.NaibuID = Me.UserContext.Komonsaki.NaibuID
                            jiMapping.TradeName = row.TradeName

                            '//3841 仕訳明細が摘要のみ⇒科目なし（個別設定）にする。
                            jiMapping.TradeNameConditions = If(row.TradeName = "", CStr(0), CStr(4))

                            ' Only accounting-book rows carry Contents, built from GenreID by
                            ' RemakeContentsText with 120 as its limit. The condition code is 0
                            ' when the result is empty and 4 otherwise.
                            If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                                jiMapping.Contents = RemakeContentsText(row.GenreID,
                                                                        separator,
                                                                        120)

                                '//3841 送信データが摘要科目ならば摘要条件のみに、科目なしに変更する。
                                jiMapping.ContentsConditions = If(jiMapping.Contents = String.Empty, CStr(0), CStr(4))
                            Else
                                ' For other data classes, Contents is null and the condition code
                                ' is 0.
                                jiMapping.SetContentsNull()
                                jiMapping.ContentsConditions = CStr(0)
                            End If

                            ' JiKarikashiKbn true means the own account is the debit side. The
                            ' subsidiary ID is kept only when subsidiaries are in use, and the
                            ' department ID when departments or projects are in use. Each tax
                            ' field is set only when it differs from the default, otherwise it is
                            ' null. For example, if KariInputKbn equals the default KariInputKbn,
                            ' InputKbn is left null.
                            If row.JiKarikashiKbn Then
                                jiMapping.KamokuNaibuID = row.KariKamokuNaibuID
                                If row.KariHojoShiyoKbn Then
                                    jiMapping.HojoNaibuID = row.KariHojoNaibuID
                                Else
                                    jiMapping.SetHojoNaibuIDNull()
                                End If
                                If row.KariBumonShiyoKbn OrElse row.KariProjectShiyoKbn Then
                                    jiMapping.BumonNaibuID = row.KariBumonNaibuID
                                Else
                                    jiMapping.SetBumonNaibuIDNull()
                                End If
                                If row.KariInputKbn <> shohizeiKbnDefaultData.KariInputKbn Then
                                    jiMapping.InputKbn = row.KariInputKbn
                                Else
                                    jiMapping.SetInputKbnNull()
                                End If
                                If row.KariZeiritsuKbn <> shohizeiKbnDefaultData.KariZeiritsuKbn Then
                                    jiMapping.ZeiritsuKbn = row.KariZeiritsuKbn
                                Else
                                    jiMapping.SetZeiritsuKbnNull()
                                End If
                                If row.KariKazeiKbn <> shohizeiKbnDefaultData.KariKazeiKbn Then
                                    jiMapping.KazeiKbn = row.KariKazeiKbn
                                Else
                                    jiMapping.SetKazeiKbnNull()
                                End If
                                If row.KariSeikyuKbn <> shohizeiKbnDefaultData.KariSeikyuKbn Then
                                    jiMapping.SeikyuKbn = row.KariSeikyuKbn
                                Else
                                    jiMapping.SetSeikyuKbnNull()
                                End If

                            Else
                                ' Credit-side mirror of the debit branch, with the same use flags
                                ' and the same rule of storing only values that differ from the
                                ' defaults.
                                jiMapping.KamokuNaibuID = row.KashiKamokuNaibuID
                                If row.KashiHojoShiyoKbn Then
                                    jiMapping.HojoNaibuID = row.KashiHojoNaibuID
                                Else
                                    jiMapping.SetHojoNaibuIDNull()
                                End If

                                If row.KashiBumonShiyoKbn OrElse row.KashiProjectShiyoKbn Then
                                    jiMapping.BumonNaibuID = row.KashiBumonNaibuID
                                Else
                                    jiMapping.SetBumonNaibuIDNull()
                                End If
                                If row.KashiInputKbn <> shohizeiKbnDefaultData.KashiInputKbn Then
                                    jiMapping.InputKbn = row.KashiInputKbn
                                Else
                                    jiMapping.SetInputKbnNull()
                                End If
                                If row.KashiZeiritsuKbn <> shohizeiKbnDefaultData.KashiZeiritsuKbn Then
                                    jiMapping.ZeiritsuKbn = row.KashiZeiritsuKbn
                                Else
                                    jiMapping.SetZeiritsuKbnNull()
                                End If
                                If row.KashiKazeiKbn <> shohizeiKbnDefaultData.KashiKazeiKbn Then
                                    jiMapping.KazeiKbn = row.KashiKazeiKbn
                                Else
                                    jiMapping.SetKazeiKbnNull()
                                End If
                                If row.KashiSeikyuKbn <> shohizeiKbnDefaultData.KashiSeikyuKbn Then
                                    jiMapping.SeikyuKbn = row.KashiSeikyuKbn
                                Else
                                    jiMapping.SetSeikyuKbnNull()
                                End If
                            End If

                            ' TokureiName is kept only when a SeikyuKbn value was stored, so a
                            ' mapping never carries a special-case name without a billing kind.
                            If Not jiMapping.IsSeikyuKbnNull Then
                                jiMapping.TokureiName = row.TokureiName
                            Else
                                jiMapping.SetTokureiNameNull()
                            End If

                            ' Looks for an existing mapping with an equal condition in the
                            ' dialog's copy. If one is found, its Renban is reused and no second
                            ' row is added.
                            Dim registed As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                                frm.MappingData.M_ZaiSharedImportMapping _
                                .FirstOrDefault(Function(rw) rw.EqualsCondition(jiMapping))
                            If registed Is Nothing Then
                                ' マッピングリストに新規追加した場合は通番を更新更新前のデータにも更新する
                                frm.MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(jiMapping)
                                ' After the add, AcceptChanges marks the new row unchanged in the
                                ' copy. Renban is read on the next line, once the row is in the
                                ' table.
                                frm.MappingData.AcceptChanges()
                                frm.JiKamokuRenban = jiMapping.Renban
                            Else
                                frm.JiKamokuRenban = registed.Renban
                            End If

                        End If
                        ' Same check for the counterpart serial, where 0 means none. A serial with
                        ' no matching mapping row is reset to 0.
                        If row.MappingAiteRenban <> 0 Then
                            Dim registedRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                            receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping _
                            .FirstOrDefault(Function(rw) rw.Renban = row.MappingAiteRenban)
                            If registedRow Is Nothing Then
                                ' レコードが存在しない場合は連番を０に戻す
                                row.MappingAiteRenban = 0
                            End If
                        End If

                        ' When there is no counterpart mapping, the counterpart data is taken from
                        ' the side opposite the own account. Unlike the own-account mapping, unset
                        ' values are sentinels here (-1 for IDs and KazeiKbn, an empty string for
                        ' text) rather than database nulls.
                        If row.MappingAiteRenban = 0 Then
                            '#4561 相手科目の摘要にはマッピングキーの科目名称等を設定する "AiteKamokuName", AiteHojoName
                            '相手科目がすでにマッピング済みなのか、未登録なのかをチェックし、まだ登録されていない場合、、ダイアログでマッピングリストを展開する
                            frm.RegistAiteKamoku = New frmZaiFtSharedMappingJiKamoku.AiteKamokuData
                            ' The counterpart Contents is built from GenreName, whereas the
                            ' own-account Contents used GenreID.
                            frm.RegistAiteKamoku.Contents = RemakeContentsText(row.GenreName,
                                                                               separator,
                                                                               120)
                            If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                                ' Accounting-book rows pass account and subsidiary names cut by
                                ' Strings.MidB from position 1 with length 40. Other data classes
                                ' send empty names.
                                frm.RegistAiteKamoku.AiteKamokuName = Strings.MidB(row.AiteKamokuName, 1, 40)
                                frm.RegistAiteKamoku.AiteHojoName = Strings.MidB(row.AiteHojoName, 1, 40)
                            Else
                                frm.RegistAiteKamoku.AiteKamokuName = String.Empty
                                frm.RegistAiteKamoku.AiteHojoName = String.Empty
                            End If
                            frm.RegistAiteKamoku.AiteBumonName = String.Empty

                            ' JiKarikashiKbn false means the own account is the credit side, so
                            ' the counterpart is built from the debit fields.
                            If Not row.JiKarikashiKbn Then
                                frm.RegistAiteKamoku.KamokuNaibuID = row.KariKamokuNaibuID
                                'オーナー指定
                                '補助内部ID
                                If row.KariHojoShiyoKbn Then
                                    frm.RegistAiteKamoku.HojoNaibuID = row.KariHojoNaibuID
                                Else
                                    frm.RegistAiteKamoku.HojoNaibuID = -1
                                End If

                                '部門内部ID
                                If row.KariBumonShiyoKbn OrElse row.KariProjectShiyoKbn Then
                                    frm.RegistAiteKamoku.BumonNaibuID = row.KariBumonNaibuID
                                Else
                                    frm.RegistAiteKamoku.BumonNaibuID = -1
                                End If
                                '入力区分
                                If row.KariInputKbn <> shohizeiKbnDefaultData.KariInputKbn Then
                                    frm.RegistAiteKamoku.InputKbn = row.KariInputKbn
                                Else
                                    frm.RegistAiteKamoku.InputKbn = String.Empty
                                End If
                                '税率区分
                                If row.KariZeiritsuKbn <> shohizeiKbnDefaultData.KariZeiritsuKbn Then
                                    frm.RegistAiteKamoku.ZeiritsuKbn = row.KariZeiritsuKbn
                                Else
                                    frm.RegistAiteKamoku.ZeiritsuKbn = String.Empty
                                End If
                                '課税区分
                                If row.KariKazeiKbn <> shohizeiKbnDefaultData.KariKazeiKbn Then
                                    frm.RegistAiteKamoku.KazeiKbn = row.KariKazeiKbn
                                Else
                                    frm.RegistAiteKamoku.KazeiKbn = -1
                                End If
                                '請求区分
                                If row.KariSeikyuKbn <> shohizeiKbnDefaultData.KariSeikyuKbn Then
                                    frm.RegistAiteKamoku.SeikyuKbn = row.KariSeikyuKbn
                                Else
                                    frm.RegistAiteKamoku.SeikyuKbn = String.Empty
                                End If

                            Else
                                ' The own account is the debit side, so the counterpart is taken
                                ' from the credit fields, with the same sentinel rules.
                                frm.RegistAiteKamoku.KamokuNaibuID = row.KashiKamokuNaibuID
                                'オーナー指定
                                '補助内部ID
                                If row.KashiHojoShiyoKbn Then
                                    frm.RegistAiteKamoku.HojoNaibuID = row.KashiHojoNaibuID
                                Else
                                    frm.RegistAiteKamoku.HojoNaibuID = -1
                                End If
                                '部門内部ID
                                If row.KashiBumonShiyoKbn OrElse row.KashiProjectShiyoKbn Then
                                    frm.RegistAiteKamoku.BumonNaibuID = row.KashiBumonNaibuID
                                Else
                                    frm.RegistAiteKamoku.BumonNaibuID = -1
                                End If
                                '入力区分
                                If row.KashiInputKbn <> shohizeiKbnDefaultData.KashiInputKbn Then
                                    frm.RegistAiteKamoku.InputKbn = row.KashiInputKbn
                                Else
                                    frm.RegistAiteKamoku.InputKbn = String.Empty
                                End If
                                '税率区分
                                If row.KashiZeiritsuKbn <> shohizeiKbnDefaultData.KashiZeiritsuKbn Then
                                    frm.RegistAiteKamoku.ZeiritsuKbn = row.KashiZeiritsuKbn
                                Else
                                    frm.RegistAiteKamoku.ZeiritsuKbn = String.Empty
                                End If
                                '課税区分
                                If row.KashiKazeiKbn <> shohizeiKbnDefaultData.KashiKazeiKbn Then
                                    frm.RegistAiteKamoku.KazeiKbn = row.KashiKazeiKbn
                                Else
                                    frm.RegistAiteKamoku.KazeiKbn = -1
                                End If
                                '請求区分
                                If row.KashiSeikyuKbn <> shohizeiKbnDefaultData.KashiSeikyuKbn Then
                                    frm.RegistAiteKamoku.SeikyuKbn = row.KashiSeikyuKbn
                                Else
                                    frm.RegistAiteKamoku.SeikyuKbn = String.Empty
                                End If

                            End If
                            '#5117 摘要を設定する
                            'CrediTekiyoRemoveTextから始まっているかを確認する
                            frm.RegistAiteKamoku.Tekiyo = If(row.CrediTekiyoRemoveText <> String.Empty AndAlso row.Tekiyo.StartsWith(row.CrediTekiyoRemoveText), row.Tekiyo.Substring(row.CrediTekiyoRemoveText.Length), row.Tekiyo)
                            ' The Tekiyo set just above drops a leading CrediTekiyoRemoveText when
                            ' there is one. For example, Tekiyo "ABC Shop" with the remove text
                            ' "ABC " becomes "Shop". TokureiName is passed only when a non-empty
                            ' SeikyuKbn was set.
                            If Not frm.RegistAiteKamoku.SeikyuKbn.Equals(String.Empty) Then
                                frm.RegistAiteKamoku.TokureiName = row.TokureiName
                            Else
                                frm.RegistAiteKamoku.TokureiName = String.Empty
                            End If
                            frm.RegistAiteKamoku.ReceiptYoso = String.Empty

                        End If

                        ' Only an OK result changes anything. Any other result throws away both
                        ' copies and leaves the row's serial numbers as they are.
                        If FormController.Instance.ShowDialog(frm, Me) = Windows.Forms.DialogResult.OK Then
                            ' The shared mapping table is emptied and refilled from the dialog's
                            ' copy, so rows added or removed in the dialog carry over.
                            receiptImportData.FintechMappingReceiptData.Clear()
                            receiptImportData.FintechMappingReceiptData.Merge(frm.MappingData)

                            If row.IsMappingJiRenbanNull Then
                                ' Written back only when the serial was unset. A serial that was
                                ' already valid stays on the row.
                                row.MappingJiRenban = frm.JiKamokuRenban
                            End If
                            If row.MappingAiteRenban = 0 Then
                                ' Same rule for the counterpart: the dialog's value is used only
                                ' when the row still holds 0.
                                row.MappingAiteRenban = frm.AiteKamokuRenban
                            End If

                            ' Hands the refreshed mapping table to the input control.
                            Me.uclShiwakeInput.SharedImportMapping = receiptImportData.FintechMappingReceiptData

                            ' データが更新されたフラグを設定する
                            Me.isMappingUpdate = True

                        End If
                    End Using
                End If
            End If

        Catch ex As Exception
            ' The Finally block still runs after this message, so the cursor is restored even when
            ' an exception occurs.
            UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex)
        Finally
            ' Restores the captured position only when it was not cleared and the grid has moved
            ' off it.
            If Not posActive.IsEmpty Then
                If Not uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition.Equals(posActive) Then
                    uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = posActive
                End If
            End If
        End Try

    End Sub

    ''' <summary>
    ''' F6キー押下時に発生します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        ' The F6 handler follows the same guards as F5: an empty label or no active data row ends
        ' it without a message.
        Try
            If uclBaseFunction.F6KeyText = "" Then
                Exit Sub
            End If

            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then

                Dim row = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

                ' Needs both duplicate-check data and a set voucher date. The list itself is built
                ' from shiwakeDenpyoData by date alone.
                If Not row.IsDuplicateCheckDataNull AndAlso row.DenpyoDate <> Nothing Then

                    '「重複チェックデータ」の戻り情報をもとに「重複している仕訳データ一覧」を表示
                    Dim dupData As CZaiShiwakeListInputControlUseData = New CZaiShiwakeListInputControlUseData
                    Dim dupDataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
                    Dim dupJpyRow As JapaneseEra

                    'パラメータ指定の日付で「重複している仕訳データ一覧」を作成
                    For Each keyRow In
                        (From rw In shiwakeDenpyoData.V_ZaiShiwakeDenpyo
                         Where rw.DenpyoDate = row.DenpyoDate _
                             AndAlso rw.Tekiyo <> "{Revised AmountA}" _
                             AndAlso rw.Tekiyo <> "{Revised AmountB}" _
                         Order By rw.DenpyoNumber)

                        ' One list row for each entry with the same DenpyoDate, skipping the two
                        ' "{Revised Amount…}" tekiyo markers, in DenpyoNumber order. With no
                        ' match, the viewer opens with an empty list.
                        dupDataRow = dupData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
                        ' The entry's SerialNumber becomes the key. Every numbering field is zero
                        ' because rows are ordered by the query above.
                        dupDataRow.UniqueKey = keyRow.SerialNumber.ToString
                        dupDataRow.UniqueKeyNumber = 0
                        dupDataRow.UniqueKeySubNumber = 0
                        dupDataRow.UniqueKeyNumberForSort = 0
                        ' Deleted entries are marked "削". All other entries get an empty status.
                        dupDataRow.Status = If(keyRow.DeleteKbn = True, "削", "")
                        ' The date is split into era symbol, year, month and day for display.
                        dupJpyRow = Me.dateUtil.ToJapaneseEra(keyRow.DenpyoDate)
                        dupDataRow.DenpyoEra = CStr(dupJpyRow.Symbol)
                        ' Years above 99 are capped: an era year of 105 is shown as 99.
                        dupDataRow.DenpyoYear = If(dupJpyRow.Year > 99, 99, dupJpyRow.Year)
                        dupDataRow.DenpyoMonth = dupJpyRow.Month
                        dupDataRow.DenpyoDay = dupJpyRow.Day
                        dupDataRow.DenpyoNumber = keyRow.DenpyoNumber
                        ' Account codes are converted to strings. Subsidiary codes and display
                        ' names are copied as they are.
                        dupDataRow.KariKamokuCode = keyRow.KariKamokuCode.ToString
                        dupDataRow.KariKamokuName = keyRow.KariHyojiName
                        dupDataRow.KariHojoCode = keyRow.KariHojoCode
                        dupDataRow.KariHojoName = keyRow.KariHojoHyojiName
                        dupDataRow.KashiKamokuCode = keyRow.KashiKamokuCode.ToString
                        dupDataRow.KashiKamokuName = keyRow.KashiHyojiName
                        dupDataRow.KashiHojoCode = keyRow.KashiHojoCode
                        dupDataRow.KashiHojoName = keyRow.KashiHojoHyojiName
                        dupDataRow.Kingaku = keyRow.Kingaku
                        dupDataRow.Shohizeigaku = keyRow.ShohizeiKingaku
                        dupDataRow.Tekiyo = keyRow.Tekiyo
                        dupData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(dupDataRow)

                    Next

                    '「重複している仕訳データ一覧」表示フォームを呼び出し
                    Using frm As New frmZaiFtDuplicateShiwakeViewer
                        ' The viewer runs in mode "2" with the list built above. Its dialog result
                        ' is not used.
                        frm.Mode = "2"
                        frm.DuplicateShiwakeData = dupData

                        FormController.Instance.ShowDialog(frm, Me)
                    End Using

                End If

            End If

        Catch ex As Exception
            ' Any exception while building or showing the list ends up here as an error message.
            UIUtil.ShowErrorMessage("F6キー押下時に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#End Region

End Class
