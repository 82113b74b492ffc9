' Handles three function-key commands on the journal grid inside uclShiwakeInput: F5 opens a
' mapping dialog for the active row, F7 lists the journal rows that share the active row's
' duplicate-check key, and F8 deletes the active row. Each handler returns at once when its key
' text is empty, and shows any exception through UIUtil.ShowErrorMessage. F5 checks the row,
' builds a candidate mapping for the side chosen by JiKarikashiKbn and a pending entry for the
' other side, and gives the dialog copies of sharedImportData's mapping table. Only when the
' dialog returns OK does F5 replace that table, link the new Renban values to the row and set
' isMappingUpdate. F7 reads sharedImportData's extension and view tables without changing them.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.SharedImport
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeDenpyoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoExtensionData

Partial Public Class frmZaiFtSharedImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    '************************************************************************************************
    ' 機能      : 「辞　書　登　録」処理（ファンクション５）
    ' 返り値    : なし
    ' 機能説明  : 「辞　書　登　録」処理（ファンクション５）を行う
    ' 備考      : 
    '************************************************************************************************
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        '選択位置の退避
        Dim sp As MPosition = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition

        ' Every exit from this block goes through the Finally block, including the validation
        ' returns below. That block puts the grid's active position back to sp when sp is not
        ' empty and differs from the current position.
        Try
            ' When F5KeyText is empty the handler returns before any row is read or any check
            ' runs.
            If uclBaseFunction.F5KeyText = "" Then
                Exit Sub
            End If

            '無効状態がF5なので
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                ' The checks below run in order. The first one that fails shows its own message
                ' and returns, and the dialog is not opened.
                Dim sihwakeViewRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex) '選択行
                ' Rows whose StaticStatus is 80 are refused before any account check. Clearing sp
                ' keeps the Finally block from moving the cursor.
                If sihwakeViewRow.StaticStatus = 80 Then
                    '区分マッピング元に設定しようとしているのが、ユーザー登録の仕訳値移マッピングの場合エラー
                    sp = Nothing
                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_UserAddShiwakeMapping)
                    Return
                End If

                ' A row is refused when either its Kari or its Kashi KamokuNaibuID equals
                ' shokuchiKanjoRow.KamokuNaibuID.
                If sihwakeViewRow.KariKamokuNaibuID = Me.shokuchiKanjoRow.KamokuNaibuID OrElse sihwakeViewRow.KashiKamokuNaibuID = Me.shokuchiKanjoRow.KamokuNaibuID Then
                    sp = Nothing
                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_ShokuchiKamokuMapping)
                    Return
                End If

                '仕訳明細行科目コード未入力チェック
                If sihwakeViewRow.KariKamokuCode = String.Empty OrElse sihwakeViewRow.KashiKamokuCode = String.Empty Then
                    ' When both codes are empty the Kari cell is chosen, so the cursor lands on
                    ' the first missing code.
                    If sihwakeViewRow.KariKamokuCode = String.Empty Then
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "KariKamokuCode"
                    Else
                        uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "KashiKamokuCode"
                    End If

                    ' sp is cleared so that the Finally block does not move the cursor away from
                    ' the cell just selected.
                    sp = Nothing

                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedImport_NoSetKamokuMapping)
                    Return
                End If

                ' Rows whose DataClass equals DataClass.DepositCancell.Value are refused with a
                ' separate message. This return leaves sp as saved.
                If sihwakeViewRow.DataClass = DataClass.DepositCancell.Value Then
                    UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedMappingJiKamoku_DepositCancellMapping)
                    Return
                End If
                '画面下段の並び

                '選択準備、画面下段の変更後仕訳明細を取得する
                sihwakeViewRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex) '選択行

                '選択セルの設定
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                ' Moves the cursor to the FusenButton cell of the row saved in sp, before the
                ' dialog opens.
                uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = sp.MRow

                ' The Using block disposes the dialog when the block ends, whatever result it
                ' returned.
                Using frm As New frmZaiFtSharedMappingJiKamoku

                    ' MappingDataOrigin and MappingData each receive their own DataSet copy. Edits
                    ' made in the dialog therefore leave sharedImportData untouched until the OK
                    ' branch merges MappingData back.
                    frm.MappingDataOrigin = DirectCast(Me.sharedImportData.SharedImportMappingData.Copy, ZaiSharedImportMappingData)
                    frm.MappingData = DirectCast(Me.sharedImportData.SharedImportMappingData.Copy, ZaiSharedImportMappingData)
                    frm.ServiceType = Me.ServiceType
                    ' DataClass and Payment are parsed from the string values stored on the row.
                    frm.DataClass = DataClass.FromString(sihwakeViewRow.DataClass)
                    frm.Payment = Payment.FromString(sihwakeViewRow.Paymant)
                    frm.KomonsakiData = Me.CmmKomonsakiInfo
                    frm.KomonsakiEarlyShohizeiData = Me.CmmKomonsakiEarlyShohizeiInfo
                    frm.BasicInfoData = Me.BasicInfoData
                    frm.ZeiritsuData = uclShiwakeInput.ZeiritsuData
                    frm.InputKbnNameData = uclShiwakeInput.InputKbnNameData
                    frm.InvoiceTokureiData = uclShiwakeInput.InvoiceTokureiInfoData

                    ' The row's current Renban links are passed as they are. Each one is replaced
                    ' below when it is 0, or when it becomes 0 because its mapping row is gone.
                    frm.JiKamokuRenban = sihwakeViewRow.MappingJiRenban
                    frm.AiteKamokuRenban = sihwakeViewRow.MappingAiteRenban
                    ' RegistAiteKamoku starts as Nothing. It is filled only when the row has no
                    ' live mapping for the other side.
                    frm.RegistAiteKamoku = Nothing

                    '対象データの区分値を取得
                    Dim shohizei As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
                    ' A one-row ZaiShiwakeDenpyoData with SerialNumber 0 is built here only to
                    ' serve as input to CallShohizeiKbnDefault.
                    Dim ZaiShiwakeDenpyo As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData
                    Dim m_ZaiShiwakeDenpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = ZaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                    m_ZaiShiwakeDenpyoRow.JimushoID = Me.UserContext.JimushoID
                    m_ZaiShiwakeDenpyoRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    m_ZaiShiwakeDenpyoRow.SerialNumber = 0
                    ' The row is added to the table before its remaining columns are set. Values
                    ' written after Add still land in the same row object.
                    ZaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(m_ZaiShiwakeDenpyoRow)
                    m_ZaiShiwakeDenpyoRow.DenpyoDate = sihwakeViewRow.DenpyoDate
                    m_ZaiShiwakeDenpyoRow.KariKamokuNaibuID = sihwakeViewRow.KariKamokuNaibuID
                    m_ZaiShiwakeDenpyoRow.KariHojoNaibuID = sihwakeViewRow.KariHojoNaibuID
                    m_ZaiShiwakeDenpyoRow.KariBumonNaibuID = sihwakeViewRow.KariBumonNaibuID
                    m_ZaiShiwakeDenpyoRow.KashiKamokuNaibuID = sihwakeViewRow.KashiKamokuNaibuID
                    m_ZaiShiwakeDenpyoRow.KashiHojoNaibuID = sihwakeViewRow.KashiHojoNaibuID
                    m_ZaiShiwakeDenpyoRow.KashiBumonNaibuID = sihwakeViewRow.KashiBumonNaibuID
                    m_ZaiShiwakeDenpyoRow.Kingaku = sihwakeViewRow.Kingaku
                    ' shohizei holds default Kbn values for both sides. Below, a Kbn value from
                    ' the row is kept only when it differs from this default.
                    shohizei = CallShohizeiKbnDefault(ZaiShiwakeDenpyo)

                    '事前に登録されているマッピング設定が削除されていた場合は紐づけてるマッピング連番を初期化
                    If sihwakeViewRow.MappingJiRenban <> 0 Then
                        ' Looks up the linked Renban in the live mapping table. If no row has it
                        ' any more, the link is reset to 0 so that a new candidate is built below.
                        Dim deleteJiShiwakeMap = ( _
                            From row In sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping _
                            Where row.Renban = sihwakeViewRow.MappingJiRenban _
                        ).FirstOrDefault

                        If deleteJiShiwakeMap Is Nothing Then
                            sihwakeViewRow.MappingJiRenban = 0
                        End If
                    End If

                    ' This separator is passed to RemakeContentsText when the row's GenreID
                    ' contains a tab.
                    Dim SEPARATOR_STRING As String = "¦"

                    '自科目がマッピング未設定の場合は
                    If sihwakeViewRow.MappingJiRenban = 0 Then
                        ' GetNewMappingRow is called with -1 and the row's Paymant. The returned
                        ' row is filled here and is added only to the dialog's copy, never to
                        ' sharedImportData directly.
                        Dim newMappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = frm.GetNewMappingRow( _
                                                                                            -1, sihwakeViewRow.Paymant)
                        newMappingRow.JimushoID = UserContext.JimushoID
                        newMappingRow.NaibuID = UserContext.Komonsaki.NaibuID
                        newMappingRow.TradeName = sihwakeViewRow.TradeName
                        ' Example: a TradeName of "" gives the condition "0", and any non-empty
                        ' name gives "4".
                        newMappingRow.TradeNameConditions = If(sihwakeViewRow.TradeName = String.Empty, "0", "4")
                        newMappingRow.SetContentsNull()
                        newMappingRow.ContentsConditions = "0"
                        ' When JiKarikashiKbn is True every value comes from the Kari columns, and
                        ' when it is False every value comes from the Kashi columns. The two
                        ' branches are otherwise the same.
                        If sihwakeViewRow.JiKarikashiKbn Then
                            '自科目が借方の場合

                            newMappingRow.KamokuNaibuID = sihwakeViewRow.KariKamokuNaibuID

                            '科目補助設定がマッピングで区分値有効で、明細の仕訳値移に補助の設定がある場合
                            If sihwakeViewRow.KariHojoShiyoKbn = True Then
                                ' The Hojo ID is stored only when KariHojoShiyoKbn is True.
                                ' Otherwise the column is set to null.
                                newMappingRow.HojoNaibuID = sihwakeViewRow.KariHojoNaibuID
                            Else
                                newMappingRow.SetHojoNaibuIDNull()
                            End If

                            '科目部門設定、科目プロジェクト設定がマッピングで区分値有効で、明細の仕訳値移に部門の設定もしくはプロジェクトの設定がある場合
                            If sihwakeViewRow.KariBumonShiyoKbn = True OrElse sihwakeViewRow.KariProjectShiyoKbn = True Then
                                ' The Bumon ID is kept when either the Bumon or the Project
                                ' ShiyoKbn flag is True. Both flags feed the same BumonNaibuID
                                ' column.
                                newMappingRow.BumonNaibuID = sihwakeViewRow.KariBumonNaibuID
                            Else
                                newMappingRow.SetBumonNaibuIDNull()
                            End If
                            ' Example: if the row's KariInputKbn equals shohizei.KariInputKbn,
                            ' InputKbn stays null, and only a differing value is stored.
                            ' ZeiritsuKbn, KazeiKbn and SeikyuKbn follow the same rule.
                            If sihwakeViewRow.KariInputKbn <> shohizei.KariInputKbn Then
                                newMappingRow.InputKbn = sihwakeViewRow.KariInputKbn
                            Else
                                newMappingRow.SetInputKbnNull()
                            End If
                            If sihwakeViewRow.KariZeiritsuKbn <> shohizei.KariZeiritsuKbn Then
                                newMappingRow.ZeiritsuKbn = sihwakeViewRow.KariZeiritsuKbn
                            Else
                                newMappingRow.SetZeiritsuKbnNull()
                            End If
                            If sihwakeViewRow.KariKazeiKbn <> shohizei.KariKazeiKbn Then
                                newMappingRow.KazeiKbn = sihwakeViewRow.KariKazeiKbn
                            Else
                                newMappingRow.SetKazeiKbnNull()
                            End If
                            If sihwakeViewRow.KariSeikyuKbn <> shohizei.KariSeikyuKbn Then
                                newMappingRow.SeikyuKbn = sihwakeViewRow.KariSeikyuKbn
                            Else
                                newMappingRow.SetSeikyuKbnNull()
                            End If
                        Else
                            '自科目が貸方の場合

                            newMappingRow.KamokuNaibuID = sihwakeViewRow.KashiKamokuNaibuID

                            '科目補助設定がマッピングで区分値有効で、明細の仕訳値移に補助の設定がある場合
                            If sihwakeViewRow.KashiHojoShiyoKbn = True Then
                                ' Same rule as the Kari branch, applied to the Kashi Hojo column.
                                newMappingRow.HojoNaibuID = sihwakeViewRow.KashiHojoNaibuID
                            Else
                                newMappingRow.SetHojoNaibuIDNull()
                            End If

                            '科目部門設定、科目プロジェクト設定がマッピングで区分値有効で、明細の仕訳値移に部門の設定もしくはプロジェクトの設定がある場合
                            If sihwakeViewRow.KashiBumonShiyoKbn = True OrElse sihwakeViewRow.KashiProjectShiyoKbn = True Then
                                newMappingRow.BumonNaibuID = sihwakeViewRow.KashiBumonNaibuID
                            Else
                                newMappingRow.SetBumonNaibuIDNull()
                            End If
                            ' Same default comparison as the Kari branch, but against the Kashi
                            ' defaults in shohizei.
                            If sihwakeViewRow.KashiInputKbn <> shohizei.KashiInputKbn Then
                                newMappingRow.InputKbn = sihwakeViewRow.KashiInputKbn
                            Else
                                newMappingRow.SetInputKbnNull()
                            End If
                            If sihwakeViewRow.KashiZeiritsuKbn <> shohizei.KashiZeiritsuKbn Then
                                newMappingRow.ZeiritsuKbn = sihwakeViewRow.KashiZeiritsuKbn
                            Else
                                newMappingRow.SetZeiritsuKbnNull()
                            End If
                            If sihwakeViewRow.KashiKazeiKbn <> shohizei.KashiKazeiKbn Then
                                newMappingRow.KazeiKbn = sihwakeViewRow.KashiKazeiKbn
                            Else
                                newMappingRow.SetKazeiKbnNull()
                            End If
                            If sihwakeViewRow.KashiSeikyuKbn <> shohizei.KashiSeikyuKbn Then
                                newMappingRow.SeikyuKbn = sihwakeViewRow.KashiSeikyuKbn
                            Else
                                newMappingRow.SetSeikyuKbnNull()
                            End If
                        End If

                        ' TokureiName follows SeikyuKbn. It is copied only when SeikyuKbn was
                        ' stored, which means the row's value differed from the default.
                        If Not newMappingRow.IsSeikyuKbnNull() Then
                            newMappingRow.TokureiName = sihwakeViewRow.TokureiName
                        Else
                            newMappingRow.SetTokureiNameNull()
                        End If
                        ' The first row in the dialog's copy for which CompareMapping returns True
                        ' is reused, so an equal mapping is not added twice. Otherwise the
                        ' candidate is added, AcceptChanges is called on the copy, and the
                        ' candidate's Renban becomes JiKamokuRenban.
                        Dim _excitingRow = (From row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In frm.MappingData.M_ZaiSharedImportMapping Where row.CompareMapping(newMappingRow)).FirstOrDefault
                        If _excitingRow Is Nothing Then
                            frm.MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(newMappingRow)
                            frm.MappingData.AcceptChanges()
                            frm.JiKamokuRenban = newMappingRow.Renban
                        Else
                            frm.JiKamokuRenban = _excitingRow.Renban
                        End If
                    End If

                    '相手科目がマッピング未設定の場合は
                    If sihwakeViewRow.MappingAiteRenban <> 0 Then
                        ' Same check as for the own-side link. An opposite-side Renban that no
                        ' longer exists in the live table is reset to 0.
                        Dim aite = ( _
                            From row In sharedImportData.SharedImportMappingData.M_ZaiSharedImportMapping _
                            Where row.Renban = sihwakeViewRow.MappingAiteRenban
                        ).FirstOrDefault

                        If aite Is Nothing Then
                            sihwakeViewRow.MappingAiteRenban = 0
                        End If
                    End If

                    ' In RegistAiteKamoku, unset values are marked with -1 for the IDs and for
                    ' KazeiKbn, and with String.Empty for the text Kbn values, instead of with
                    ' nulls.
                    If sihwakeViewRow.MappingAiteRenban = 0 Then
                        frm.RegistAiteKamoku = New frmZaiFtSharedMappingJiKamoku.AiteKamokuData
                        ' When GenreID contains a tab, Contents comes from RemakeContentsText with
                        ' the separator and 120. Otherwise Contents is GenreName.
                        frm.RegistAiteKamoku.Contents = If(sihwakeViewRow.GenreID.Contains(vbTab), RemakeContentsText(sihwakeViewRow.GenreID, SEPARATOR_STRING, 120), sihwakeViewRow.GenreName)
                        ' The other side uses the opposite column set: when JiKarikashiKbn is
                        ' False the Kari values are used, and when it is True the Kashi values are
                        ' used.
                        If sihwakeViewRow.JiKarikashiKbn = False Then

                            '自科目が貸方の場合は
                            '  相手科目には明細の仕訳値移の借方を設定
                            frm.RegistAiteKamoku.KamokuNaibuID = sihwakeViewRow.KariKamokuNaibuID

                            '科目補助設定がマッピングで区分値有効で、明細の仕訳値移に補助の設定がある場合
                            frm.RegistAiteKamoku.HojoNaibuID = If(sihwakeViewRow.KariHojoShiyoKbn = True, sihwakeViewRow.KariHojoNaibuID, -1)

                            '科目部門設定、科目プロジェクト設定がマッピングで区分値有効で、明細の仕訳値移に部門の設定もしくはプロジェクトの設定がある場合
                            frm.RegistAiteKamoku.BumonNaibuID = If(sihwakeViewRow.KariBumonShiyoKbn = True OrElse sihwakeViewRow.KariProjectShiyoKbn = True, sihwakeViewRow.KariBumonNaibuID, -1)
                            ' As with the candidate row, each Kbn is passed only when it differs
                            ' from the matching default in shohizei.
                            frm.RegistAiteKamoku.InputKbn = If(sihwakeViewRow.KariInputKbn <> shohizei.KariInputKbn, sihwakeViewRow.KariInputKbn, String.Empty)
                            frm.RegistAiteKamoku.ZeiritsuKbn = If(sihwakeViewRow.KariZeiritsuKbn <> shohizei.KariZeiritsuKbn, sihwakeViewRow.KariZeiritsuKbn, String.Empty)
                            frm.RegistAiteKamoku.KazeiKbn = If(sihwakeViewRow.KariKazeiKbn <> shohizei.KariKazeiKbn, sihwakeViewRow.KariKazeiKbn, -1)
                            frm.RegistAiteKamoku.SeikyuKbn = If(sihwakeViewRow.KariSeikyuKbn <> shohizei.KariSeikyuKbn, sihwakeViewRow.KariSeikyuKbn, String.Empty)

                        Else
                            '自科目が借方の場合は
                            '   相手科目には明細の仕訳値移の貸方を設定
                            frm.RegistAiteKamoku.KamokuNaibuID = sihwakeViewRow.KashiKamokuNaibuID

                            '科目補助設定がマッピングで区分値有効で、明細の仕訳値移に補助の設定がある場合
                            frm.RegistAiteKamoku.HojoNaibuID = If(sihwakeViewRow.KashiHojoShiyoKbn = True, sihwakeViewRow.KashiHojoNaibuID, -1)

                            '科目部門設定、科目プロジェクト設定がマッピングで区分値有効で、明細の仕訳値移に部門の設定もしくはプロジェクトの設定がある場合
                            frm.RegistAiteKamoku.BumonNaibuID = If(sihwakeViewRow.KashiBumonShiyoKbn = True OrElse sihwakeViewRow.KashiProjectShiyoKbn = True, sihwakeViewRow.KashiBumonNaibuID, -1)
                            frm.RegistAiteKamoku.InputKbn = If(sihwakeViewRow.KashiInputKbn <> shohizei.KashiInputKbn, sihwakeViewRow.KashiInputKbn, String.Empty)
                            frm.RegistAiteKamoku.ZeiritsuKbn = If(sihwakeViewRow.KashiZeiritsuKbn <> shohizei.KashiZeiritsuKbn, sihwakeViewRow.KashiZeiritsuKbn, String.Empty)
                            frm.RegistAiteKamoku.KazeiKbn = If(sihwakeViewRow.KashiKazeiKbn <> shohizei.KashiKazeiKbn, sihwakeViewRow.KashiKazeiKbn, -1)
                            frm.RegistAiteKamoku.SeikyuKbn = If(sihwakeViewRow.KashiSeikyuKbn <> shohizei.KashiSeikyuKbn, sihwakeViewRow.KashiSeikyuKbn, String.Empty)
                        End If
                        ' Under ServiceType.SmartSeikyuKanri the Tekiyo is left empty. Every other
                        ' service type copies the row's Tekiyo.
                        If Me.ServiceType = ServiceType.SmartSeikyuKanri Then
                            frm.RegistAiteKamoku.Tekiyo = String.Empty
                        Else
                            frm.RegistAiteKamoku.Tekiyo = sihwakeViewRow.Tekiyo
                        End If

                        '請求区分が「請求あり」の場合は登録する(取扱ない)
                        If Not frm.RegistAiteKamoku.SeikyuKbn.Equals(String.Empty) Then
                            frm.RegistAiteKamoku.TokureiName = sihwakeViewRow.TokureiName
                        Else
                            frm.RegistAiteKamoku.TokureiName = String.Empty
                        End If

                    End If

                    '「勘定科目マッピング画面」ダイアログの表示
                    If FormController.Instance.ShowDialog(frm, Me) = System.Windows.Forms.DialogResult.OK Then
                        ' Clear followed by Merge replaces the table's contents with the dialog's
                        ' edited copy instead of combining the two.
                        sharedImportData.SharedImportMappingData.Clear()
                        sharedImportData.SharedImportMappingData.Merge(frm.MappingData)

                        '未登録だった場合は登録した自科目マッピングの連番を紐づけ
                        If sihwakeViewRow.MappingJiRenban = 0 Then
                            sihwakeViewRow.MappingJiRenban = frm.JiKamokuRenban
                        End If
                        '未登録だった場合は登録した相手科目マッピングの連番を紐づけ
                        If sihwakeViewRow.MappingAiteRenban = 0 Then
                            sihwakeViewRow.MappingAiteRenban = frm.AiteKamokuRenban
                        End If
                        '新しく生成されたマッピングテーブルをコントロールに戻す
                        uclShiwakeInput.SharedImportMapping = sharedImportData.SharedImportMappingData
                        ' isMappingUpdate records that the mapping table was replaced. The grid
                        ' control has just been given the same table object.
                        Me.isMappingUpdate = True
                    End If
                End Using

            End If

        Catch ex As Exception
            ' Errors from the dialog or from the data work are reported here. The Finally block
            ' still restores the cursor afterwards.
            UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex)
        Finally
            '選択位置の再設定
            If Not sp.IsEmpty Then
                ' The position is reassigned only when it differs. This avoids setting the grid's
                ' ActivePosition again when it is already at sp.
                If Not uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition.Equals(sp) Then
                    uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition = sp

                End If
            End If

        End Try
    End Sub

    '************************************************************************************************
    ' 機能      : 「重複仕訳表示」処理（ファンクション７）
    ' 返り値    : なし
    ' 機能説明  : 「重複仕訳表示」処理（ファンクション７）を行う
    ' 備考      : 
    '************************************************************************************************
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            ' When F7KeyText is empty nothing is read or shown.
            If uclBaseFunction.F7KeyText = "" Then
                Exit Sub
            End If
            If uclShiwakeInput.ActiveDataRowIndex <> -1 Then
                '無効行の行を取得する
                Dim sihwakeViewRow = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex) '選択行
                ' Only rows flagged with IsNeedDuplicateCheck open the viewer. For any other row
                ' the key does nothing.
                If sihwakeViewRow.IsNeedDuplicateCheck = True Then
                    Dim shiwakeNumberList = New List(Of Integer)
                    '重複チェックの対象元の仕訳番号を持っている拡張テーブルのシリアルIDを全て取得する
                    Dim takeID As String = sihwakeViewRow.ReceiptKamokuInferenceData.Split(":"c)(0)
                    ' Collects the SerialNumber of every extension row whose SilinganKey equals
                    ' takeID. Several rows may match.
                    For Each extensionRow In sharedImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Where(
                                            Function(row) row.SilinganKey = takeID
                                        )
                        shiwakeNumberList.Add(extensionRow.SerialNumber)
                    Next
                    '仕訳伝票VIEWのシリアルIDに一致するデータ全てを表示対象にする
                    Dim shiwakeDataSet = New CZaiShiwakeListInputControlUseData
                    ' Each view row whose SerialNumber is in the list is copied into a new list
                    ' row. Rows with DeleteKbn set are included and are marked through Status.
                    For Each dr In sharedImportData.ShiwakeDenpyoData.V_ZaiShiwakeDenpyo.Where(
                                            Function(row) shiwakeNumberList.Contains(row.SerialNumber)
                                        )

                        Dim uchiwakeRow = shiwakeDataSet.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
                        ' The serial number is used as UniqueKey, and the numeric key fields are
                        ' all set to 0.
                        uchiwakeRow.UniqueKey = dr.SerialNumber.ToString
                        uchiwakeRow.UniqueKeyNumber = 0
                        uchiwakeRow.UniqueKeySubNumber = 0
                        uchiwakeRow.UniqueKeyNumberForSort = 0
                        uchiwakeRow.Status = If(dr.DeleteKbn, "削", "")
                        ' DenpyoDate is converted to a JapaneseEra, which supplies the symbol,
                        ' year, month and day shown in the list.
                        Dim era As JapaneseEra = Me.dateUtil.ToJapaneseEra(dr.DenpyoDate)
                        uchiwakeRow.DenpyoEra = era.Symbol
                        ' Example: an era year of 105 is shown as 99. Years up to 99 pass through
                        ' unchanged.
                        uchiwakeRow.DenpyoYear = If(era.Year > 99, 99, era.Year)
                        uchiwakeRow.DenpyoMonth = era.Month
                        uchiwakeRow.DenpyoDay = era.Day
                        uchiwakeRow.DenpyoNumber = dr.DenpyoNumber
                        uchiwakeRow.KariKamokuCode = dr.KariKamokuCode.ToString
                        uchiwakeRow.KariKamokuName = dr.KariHyojiName
                        uchiwakeRow.KariHojoCode = dr.KariHojoCode
                        uchiwakeRow.KariHojoName = dr.KariHojoHyojiName
                        uchiwakeRow.KashiKamokuCode = dr.KashiKamokuCode.ToString
                        uchiwakeRow.KashiKamokuName = dr.KashiHyojiName
                        uchiwakeRow.KashiHojoCode = dr.KashiHojoCode
                        uchiwakeRow.KashiHojoName = dr.KashiHojoHyojiName
                        uchiwakeRow.Kingaku = dr.Kingaku
                        uchiwakeRow.Shohizeigaku = dr.ShohizeiKingaku
                        uchiwakeRow.Tekiyo = dr.Tekiyo
                        shiwakeDataSet.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(uchiwakeRow)
                    Next

                    'ダイアログ表示
                    Using frm As New frmZaiFtDuplicateShiwakeViewer
                        ' The dialog receives Mode "1" and the built data set. Its result is not
                        ' checked, so closing it changes nothing on this form.
                        frm.Mode = "1"
                        frm.DuplicateShiwakeData = shiwakeDataSet
                        FormController.Instance.ShowDialog(frm, Me)

                    End Using

                End If

            End If

        Catch ex As Exception
            ' Any error while the list is being built or shown is reported with this message.
            UIUtil.ShowErrorMessage("F7キー押下時に例外が発生しました。", ex)
        End Try

    End Sub


    '************************************************************************************************
    ' 機能      : 「行削除」処理（ファンクション８）
    ' 返り値    : なし
    ' 機能説明  : 「行削除」処理（ファンクション８）を行う
    ' 備考      : 
    '************************************************************************************************
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' When F8KeyText is empty the handler returns before touching the grid.
            If uclBaseFunction.F8KeyText = "" Then
                Exit Sub
            End If

            '請求ONEの場合は処理を抜ける
            If Me._serviceType = ServiceType.BillOne Then
                Exit Sub
            End If

            '選択位置の退避
            Dim sp As MPosition = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition
            '行削除
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(MKeyAction.DeleteRow)

            '選択セルの設定
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            ' After the delete, the cursor goes to the FusenButton cell at the row index saved
            ' before the delete.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = sp.MRow


            ' Example: an ActiveMRowIndex of 3 on dgdDataList becomes 2, and an index of 0 stays
            ' 0, so the index never becomes negative.
            If Me.dgdDataList.ActiveMRowIndex > 0 Then
                Me.dgdDataList.ActiveMRowIndex -= 1
            End If

        Catch ex As Exception
            ' Errors from the delete or from cursor moves are reported here, and the handler then
            ' returns.
            UIUtil.ShowErrorMessage("F8キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

End Class
