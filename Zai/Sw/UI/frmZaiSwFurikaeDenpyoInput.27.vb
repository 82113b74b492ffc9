' Private helpers for the transfer-voucher input form that copy journal data into transfer rows,
' move through the detail grid and guard switching between vouchers. Rows of
' FurikaeData.C_ZaiFurikaeInfo are found with DataTable.Compute over MeisaiID, and the code treats
' a row's grid index as its MeisaiID minus 1. The navigation and lookup helpers also set the
' shared InputType (single, compound debit or compound credit) as a side effect, and
' SelectActiveCell then reads it to decide which grid cells to highlight. ChangeFurikaeKey runs
' ValidateFurikaeDenpyo, then UpdateFurikaeKey, then adjusts CurrentKeyIndex, and only then calls
' RefreshForm.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GcmzCom = GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

#Region "privateメソッド"


    ''' <summary>
    ''' 貸方振替情報データを設定します。
    ''' </summary>
    ''' <param name="furikaeRow">振替情報Row</param>
    ''' <param name="tannitsuRow">仕訳情報Row</param>
    ''' <param name="isMenzei">免税業者フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetKashiFurikae(ByVal furikaeRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow, ByVal tannitsuRow As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal isMenzei As Boolean)
        ' Copies the credit side of one journal row into the Kashi columns of a transfer row.
        ' Fields are copied first, then the credit amount and tax are adjusted by the tax input
        ' kinds and billing kinds. Tekiyo, check mark and sticky-note colour are copied only for
        ' compound rows, so the caller must set TanitsuFukugoKbn on the transfer row beforehand.
        With (furikaeRow)
            .NKashiTanitsuUIKanriID = CObj(tannitsuRow.NTanitsuUIKanriID)
            .NKashiDeleteKbn = CObj(tannitsuRow.NDeleteKbn)
            .NKashiInputSortNumber = CObj(tannitsuRow.NInputSortNumber)
            .NKashiKamokuNaibuID = CObj(tannitsuRow.NKashiKamokuNaibuID)
            .NKashiHojoNaibuID = CObj(tannitsuRow.NKashiHojoNaibuID)
            .NKashiBumonNaibuID = CObj(tannitsuRow.NKashiBumonNaibuID)
            .NKashiKamokuCode = CObj(tannitsuRow.NKashiKamokuCode)
            .NKashiHojoCode = CObj(tannitsuRow.NKashiHojoCode)
            .NKashiBumonCode = CObj(tannitsuRow.NKashiBumonCode)
            .NKashiInputKbn = CObj(tannitsuRow.NKashiInputKbn)
            .NKashiZeiritsuKbn = CObj(tannitsuRow.NKashiZeiritsuKbn)
            .NKashiKazeiKbn = CObj(tannitsuRow.NKashiKazeiKbn)
            .NKashiSeikyuKbn = CObj(tannitsuRow.NKashiSeikyuKbn)

            .NKashiKamokuName = CObj(tannitsuRow.NKashiKamokuName)
            .NKashiHojoName = CObj(tannitsuRow.NKashiHojoName)
            .NKashiInputKbnName = CObj(tannitsuRow.NKashiInputKbnName)
            .NKashiZeiritsuKbnName = CObj(tannitsuRow.NKashiZeiritsuKbnName)
            .NKashiKazeiKbnName = CObj(tannitsuRow.NKashiKazeiKbnName)
            .NKashiSeikyuKbnCode = CObj(tannitsuRow.NKashiSeikyuKbnCode)
            .NKashiSeikyuKbnName = CObj(tannitsuRow.NKashiSeikyuKbnName)

            .NKashiShohizeiTorihikiKbn = CObj(tannitsuRow.NShohizeiTorihikiKbn)
            '課税取引の消費税額
            .NKashiShohizeiKingaku = (tannitsuRow.KashiKariUkeShohizei + tannitsuRow.KashiKariBaraiShohizei)

            ' The credit tax set just above is the sum of the two tax columns. The omit-off branch
            ' below may replace it, and the check after the If block may zero it.
            .NKashiKingaku = CObj(tannitsuRow.NKingaku)

            ' Adjustment happens only for a taxable business and only when either side's tax input
            ' kind is "1". When the debit billing kind is "2" but the credit one is not, neither
            ' branch below runs and the copied amount stays as it is.
            If Not isMenzei Then
                '免税事業者でない場合

                If tannitsuRow.KariInputKbn = "1" OrElse _
                    tannitsuRow.KashiInputKbn = "1" Then
                    '借方・貸方消費税入力区分が"1:入力"の場合

                    Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = If(SeikyuKbnData.FirstOrDefault(Function(item As ZaiFwSeikyuKbnData) item.NaibuID = tannitsuRow.KariSeikyuKbn), _
                                                             New ZaiFwSeikyuKbnData)

                    ' Falling back to an empty ZaiFwSeikyuKbnData lets ControlKbn be read safely
                    ' when no billing-kind entry has the row's internal ID.
                    Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = If(SeikyuKbnData.FirstOrDefault(Function(item As ZaiFwSeikyuKbnData) item.NaibuID = tannitsuRow.KashiSeikyuKbn), _
                                                             New ZaiFwSeikyuKbnData)

                    ' Example: the debit control kind is "2", KashiInputKbn is "0", NKingaku is
                    ' 10000 and ShohizeiKingaku is 1000. KashiKingaku becomes 11000, and the check
                    ' below then zeroes the credit tax because the input kind is "0".
                    If kariSeikyuKbnData.ControlKbn = "2" Then
                        '借方請求区分制御処理区分が"2:預かり"の場合

                        If tannitsuRow.KashiInputKbn = "0" Then
                            '貸方消費税入力区分が"0:入力"の場合
                            '請求区分が"2:預かり"の時の消費税額をセットし、入力可に変更

                            furikaeRow.KashiKingaku += tannitsuRow.ShohizeiKingaku

                        ElseIf tannitsuRow.KashiInputKbn = "1" Then
                            '貸方消費税入力区分が"1:入力"の場合

                            furikaeRow.KashiKingaku = tannitsuRow.KashiHasseigaku

                        End If

                    ElseIf kariSeikyuKbnData.ControlKbn <> "2" _
                            AndAlso kashiSeikyuKbnData.ControlKbn <> "2" Then
                        '請求区分が"2:預かり"以外のデータの場合

                        If tannitsuRow.IsZeigakuDenpyoOmit Then
                            '税額伝票省略フラグがON(""または"1")の場合

                            If tannitsuRow.KashiInputKbn = "0" Then
                                '貸方消費税入力区分が"0:入力"の場合
                                '省略した貸方消費税額を振替貸方金額に加算
                                furikaeRow.KashiKingaku += tannitsuRow.ShohizeiKingaku
                            End If
                        Else
                            '税額伝票省略フラグがOFF("0")の場合
                            furikaeRow.NKashiShohizeiKingaku = tannitsuRow.NShohizeiKingaku
                        End If

                    End If

                End If

            End If

            ' This test reads furikaeRow's own KashiInputKbn and KashiKazeiKbn, so it must come
            ' after they are copied above. Because it runs last, it also overrides any tax set by
            ' the omit-off branch.
            If furikaeRow.KashiInputKbn = "0" OrElse _
                KazeiKbnKamotsuList.Contains(furikaeRow.KashiKazeiKbn) Then
                '貸方消費税入力区分が"0:入力"または、貸方課税区分が"2:課不"か"4:非対"の場合
                '貸方消費税取引区分/金額を空にする(免税事業者対応)

                furikaeRow.NKashiShohizeiTorihikiKbn = String.Empty
                furikaeRow.KashiShohizeiKingaku = 0D

            End If


            .NKashiTokureiName = CObj(tannitsuRow.NTokureiName)
            .NKashiIsZeigakuOverWrite = CObj(tannitsuRow.NIsZeigakuOverWrite)
            .NKashiIsZeigakuDenpyoOmit = CObj(tannitsuRow.NIsZeigakuDenpyoOmit)

            ' A TanitsuFukugoKbn of 0 marks a single row. Only non-zero (compound) rows take these
            ' display fields from the journal row.
            If furikaeRow.TanitsuFukugoKbn <> 0 Then
                .NKashiTekiyo = CObj(tannitsuRow.NTekiyo)
                .NKashiKakuninMarkName = CObj(tannitsuRow.NKakuninMarkName)
                .NKashiFusenColorKbn = CObj(tannitsuRow.NFusenColorKbn)
            End If

        End With

    End Sub

    ''' <summary>
    ''' 指定されたIndexのPositionをActivePositionに設定します
    ''' </summary>
    ''' <param name="index">Index</param>
    ''' <remarks></remarks>
    Private Sub SelectActiveCell(ByVal index As Integer)
        ' Indexes outside 0 to MaxMRows-1 leave the grid untouched. Only Tanisu, FukugoKari and
        ' FukugoKashi move the active position.
        If 0 <= index AndAlso index < dgdDenpyoList.MaxMRows Then
            '現在行が存在する場合

            If InputType = TorihikiType.FukugoKashi Then
                ' The focus colour copies the back colour of the row's Key21 cell on the credit
                ' side or its Key4 cell otherwise, so the focused cell keeps that row's colour.
                dgdDenpyoList.FocusBackColor = dgdDenpyoList.Item(index, "Key21").BackColor
            Else
                dgdDenpyoList.FocusBackColor = dgdDenpyoList.Item(index, "Key4").BackColor
            End If

            If InputType = TorihikiType.Tanisu Then
                dgdDenpyoList.ActivePosition = New GcmzCom.MPosition(index, 1)

            ElseIf InputType = TorihikiType.FukugoKari Then
                ' For compound rows, the old selection is cleared and the whole debit range
                ' (column 1 to KarikataEndColumn) or credit range (KashikataStartColumn to
                ' KashikataEndColumn) of that row is reselected.
                dgdDenpyoList.UIClearAllSelection()
                dgdDenpyoList.ActivePosition = New GcmzCom.MPosition(index, 1)
                dgdDenpyoList.UIReSelection(New GcmzCom.MRange(index, 1, 0, index, KarikataEndColumn, GcmzCom.MPosition.CellPart.Cell))

            ElseIf InputType = TorihikiType.FukugoKashi Then
                dgdDenpyoList.UIClearAllSelection()
                dgdDenpyoList.ActivePosition = New GcmzCom.MPosition(index, KashikataStartColumn)
                dgdDenpyoList.UIReSelection(New GcmzCom.MRange(index, KashikataStartColumn, 0, index, KashikataEndColumn, GcmzCom.MPosition.CellPart.Cell))

            End If

        End If

    End Sub

    ''' <summary>
    ''' 管理IDから該当する仕訳Rowを取得します。
    ''' </summary>
    ''' <param name="kanriID">管理ID</param>
    ''' <remarks></remarks>
    Private Function GetShiwakeRowByKanriID(ByVal kanriID As Integer) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' A typed-dataset FindBy call returns Nothing when no journal row has this management ID.
        Return ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FindByTanitsuUIKanriID(kanriID)
    End Function

    ''' <summary>
    ''' 管理IDを取得します。
    ''' </summary>
    ''' <param name="index">Index</param>
    ''' <remarks></remarks>
    Private Function GetTanitsuKanriID(ByVal index As Integer) As Integer
        ' -1 is returned when the index is outside the transfer rows or when the chosen side holds
        ' no journal ID.
        Dim kanriID As Integer = -1

        If -1 < index AndAlso index < FurikaeData.C_ZaiFurikaeInfo.Count Then
            '現在行が存在する場合

            If InputType = TorihikiType.FukugoKashi Then
                ' The credit-side ID is used only for compound credit rows. Single rows and
                ' compound debit rows both keep their journal ID on the debit side.
                If Not FurikaeData.C_ZaiFurikaeInfo(index).IsKashiTanitsuUIKanriIDNull Then
                    kanriID = FurikaeData.C_ZaiFurikaeInfo(index).KashiTanitsuUIKanriID
                End If
            Else
                If Not FurikaeData.C_ZaiFurikaeInfo(index).IsKariTanitsuUIKanriIDNull Then
                    kanriID = FurikaeData.C_ZaiFurikaeInfo(index).KariTanitsuUIKanriID
                End If
            End If
        End If

        Return kanriID
    End Function

    ''' <summary>
    ''' 前に移動する行を取得します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetMovePreIndex() As Integer
        Dim tanitsu As Integer         '単一のIndex
        Dim fukugoKari As Integer      '複合借方のIndex
        Dim fukugoKashi As Integer     '複合貸方のIndex
        Dim resultIndex As Integer     '検索結果のIndex
        Dim filter As String           '検索に使用するフィルター文字列Ａ
        Dim filter2 As String          '検索に使用するフィルター文字列Ｂ

        resultIndex = 0
        fukugoKashi = 0

        ' The previous row is the largest MeisaiID of each kind at or before CurrentDenpyoIndex. A
        ' kind with no match is treated as 0 by the checks below.
        filter2 = String.Format(" AND MeisaiID <= {0}", CurrentDenpyoIndex)

        filter = FilterTanitsu & filter2
        tanitsu = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", filter))

        filter = FilterFukugoKari
        If InputType <> TorihikiType.FukugoKashi Then
            '複合貸方の場合は範囲を絞らない
            filter &= filter2
        End If
        ' When the current position is on the credit side, the compound debit search is not
        ' limited, so the last compound debit row overall is found.
        fukugoKari = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", filter))

        If InputType <> TorihikiType.FukugoKari Then
            '複合借方の場合は取得しない

            filter = FilterFukugoKashi & filter2
            fukugoKashi = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", filter))

        End If

        ' A single row wins only if it comes after both compound candidates. Otherwise compound
        ' credit is preferred over compound debit. Example: CurrentDenpyoIndex 5, single rows at 2
        ' and 4, compound credit at 3: the single row 4 wins and index 3 is returned.
        If 0 < tanitsu AndAlso fukugoKari < tanitsu AndAlso fukugoKashi < tanitsu Then
            '単一の場合

            InputType = TorihikiType.Tanisu
            resultIndex = tanitsu

        ElseIf 0 < fukugoKashi Then
            '複合貸方の場合

            InputType = TorihikiType.FukugoKashi
            resultIndex = fukugoKashi

        ElseIf 0 < fukugoKari Then
            '複合借方の場合

            InputType = TorihikiType.FukugoKari
            resultIndex = fukugoKari

        End If

        ' When nothing matches, resultIndex stays 0, so -1 is returned and InputType is left
        ' unchanged.
        Return resultIndex - 1
    End Function

    ''' <summary>
    ''' 次に移動する行を取得します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetMoveNextIndex(ByVal index As Integer) As Integer
        Dim tanitsu As Integer         '単一のIndex
        Dim fukugoKari As Integer      '複合借方のIndex
        Dim fukugoKashi As Integer     '複合貸方のIndex
        Dim resultIndex As Integer     '検索結果のIndex
        Dim filter As String           '検索に使用するフィルター文字列Ａ
        Dim filter2 As String          '検索に使用するフィルター文字列Ｂ
        Dim fukugoKariDependency As Boolean      '複合借方隣接フラグ

        resultIndex = 0
        fukugoKari = 0

        ' The current row's MeisaiID is index+1, so this filter keeps only rows after it. The
        ' smallest match of each kind is the candidate.
        filter2 = String.Format(" AND {0} < MeisaiID", (index + 1))

        filter = FilterTanitsu & filter2
        tanitsu = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MIN(MeisaiID)", filter))

        If InputType <> TorihikiType.FukugoKashi Then
            '複合貸方の場合は取得しない

            filter = FilterFukugoKari & filter2
            fukugoKari = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MIN(MeisaiID)", filter))

        End If

        '複合借方隣接フラグをOFFに設定する
        fukugoKariDependency = False

        ' The flag is set only when moving past the last row while on the compound debit side and
        ' at least one single row comes after the last compound debit row.
        If FurikaeData.C_ZaiFurikaeInfo.Count = index AndAlso _
            InputType = TorihikiType.FukugoKari Then
            '新規行へ進む場合

            Dim lastFukugoKariNO = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", FilterFukugoKari))
            If 0 < lastFukugoKariNO AndAlso 0 < NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("COUNT(MeisaiID)", FilterTanitsu & String.Format(" AND {0} < MeisaiID", lastFukugoKariNO))) Then
                '最終行の表示Noが複合借方で(最終行の表示No+1)より大きい表示Noの単一行がある場合

                '複合借方隣接フラグをONに設定する
                fukugoKariDependency = True

            End If

        End If

        filter = FilterFukugoKashi
        ' Without the flag, moving forward from compound debit searches all compound credit rows
        ' and so jumps to the first one. With the flag, only credit rows after the current one
        ' qualify.
        If InputType <> TorihikiType.FukugoKari OrElse fukugoKariDependency Then
            '複合借方の場合は範囲を絞らない
            '新規行への移動かつ複合借方に隣接する単一行がある場合は範囲を絞る
            filter &= filter2
        End If

        fukugoKashi = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MIN(MeisaiID)", filter))

        ' A single row is chosen when no compound row follows it, or when it comes before
        ' each of them.
        If 0 < tanitsu AndAlso _
            ((fukugoKari = 0 AndAlso fukugoKashi = 0) OrElse _
            ((fukugoKari = 0 OrElse tanitsu < fukugoKari) AndAlso (fukugoKashi = 0 OrElse tanitsu < fukugoKashi))) Then
            '単一が存在し、複合借方・貸方が存在いないか、単一の方が現在行のIndexに一番近い場合

            InputType = TorihikiType.Tanisu
            resultIndex = tanitsu

        ElseIf 0 < fukugoKari AndAlso (tanitsu = 0 OrElse fukugoKari < tanitsu) Then
            '複合借方があり、単一がないか、複合借方が現在行のIndexに一番近い場合

            InputType = TorihikiType.FukugoKari
            ' The checks run in this order, so a compound debit row that comes before the next
            ' single row is taken even when a compound credit row comes earlier still. Example:
            ' next single row 6, compound debit 5, compound credit 4 gives FukugoKari and returns
            ' 4.
            resultIndex = fukugoKari

        ElseIf 0 < fukugoKashi AndAlso (tanitsu = 0 OrElse fukugoKashi < tanitsu) Then
            '複合貸方があり、単一がないか、複合貸方が現在行のIndexに一番近い場合

            InputType = TorihikiType.FukugoKashi
            resultIndex = fukugoKashi

        End If

        ' When nothing matches, -1 is returned.
        Return resultIndex - 1
    End Function

    ''' <summary>
    ''' 新しい行のIndexを返します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetNewRowIndex() As Integer
        ' By default the result is the largest MeisaiID, which as an index is one past the last
        ' row, so a new row is appended. For compound input, an earlier compound row whose debit
        ' or credit side is still empty is reused instead.
        Dim lastNo As Integer
        Dim newRowIndex As Integer

        'Noの最後を取得
        lastNo = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", String.Empty))

        newRowIndex = -1
        If InputType = TorihikiType.FukugoKari Then
            '複合借方の場合

            '追加する複合借方No (複合借方の空行があればそこを、なければ最終Noを利用)
            newRowIndex = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MIN(MeisaiID)", "TanitsuFukugoKbn = 1 AND KariTanitsuUIKanriID IS NULL")) - 1

        ElseIf InputType = TorihikiType.FukugoKashi Then
            '複合貸方の場合

            '追加する複合貸方No (複合貸方の空行があればそこを、なければ最終Noを利用)
            newRowIndex = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MIN(MeisaiID)", "TanitsuFukugoKbn = 1 AND KashiTanitsuUIKanriID IS NULL")) - 1

        End If

        ' Example: rows 1 to 5 where compound row 3 has no credit ID. newRowIndex is 2, which is
        ' below 5, so 2 is returned. With no such row, 5 is returned.
        If -1 < newRowIndex AndAlso newRowIndex < lastNo Then
            '追加するNo(複合貸方の空行があればそこを、なければ最終Noを利用)が有効で最終Noより小さい場合
            lastNo = newRowIndex
        End If

        Return lastNo
    End Function

    ''' <summary>
    ''' 指定されたセルに行が存在するか設定します
    ''' </summary>
    ''' <param name="colIndex">列Index</param>
    ''' <param name="rowIndex">行Index</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsExistRow(ByVal colIndex As Integer, ByVal rowIndex As Integer) As Boolean
        Dim isExist As Boolean = False

        ' Only an upper bound is checked. When a row exists on the side picked by the column,
        ' InputType is switched to match it; when it does not, InputType is kept.
        If rowIndex < FurikaeData.C_ZaiFurikaeInfo.Count Then
            '行数より小さい場合、入力行

            If colIndex < KashikataStartColumn Then
                '貸方列より小さい(=借方列)場合

                If Not FurikaeData.C_ZaiFurikaeInfo(rowIndex).IsKariTanitsuUIKanriIDNull Then
                    isExist = True
                    If FurikaeData.C_ZaiFurikaeInfo(rowIndex).TanitsuFukugoKbn = 0 Then
                        InputType = TorihikiType.Tanisu
                    Else
                        InputType = TorihikiType.FukugoKari
                    End If
                End If

            Else
                '借方列より大きい(=貸方列)場合

                If Not FurikaeData.C_ZaiFurikaeInfo(rowIndex).IsKashiTanitsuUIKanriIDNull Then
                    isExist = True
                    If FurikaeData.C_ZaiFurikaeInfo(rowIndex).TanitsuFukugoKbn = 0 Then
                        InputType = TorihikiType.Tanisu
                    Else
                        InputType = TorihikiType.FukugoKashi
                    End If
                End If

            End If

        End If

        Return isExist
    End Function

    ''' <summary>
    ''' 振替伝票キーを切り替えます。
    ''' </summary>
    ''' <param name="sender">操作元</param>
    ''' <remarks></remarks>
    Private Sub ChangeFurikaeKey(ByVal sender As Object)
        ' The sender decides the action. Previous at the first voucher only shows an error.
        ' Confirm on the last voucher does nothing unless IsSelectedNoKakuteiTsuki is true.
        If sender Is btnPrevDenpyo AndAlso CurrentKeyIndex = 0 Then
            '先頭の伝票で前へ移動しようとした場合

            UIUtil.ShowMessage(UserContext, "Zai_Err_ForwardNoFurikaeDenpyo", "", "", "", "", "", "")

        ElseIf IsSelectedNoKakuteiTsuki() OrElse sender IsNot btnBaseAffirmation OrElse CurrentKeyIndex <> FurikaeKeyView.Count - 1 Then

            ' Delete and the base function control skip validation, so a voucher can be removed or
            ' the function run even when its contents would not pass the checks.
            If sender IsNot btnDenpyoDelete AndAlso sender IsNot uclBaseFunction Then
                If Not ValidateFurikaeDenpyo(False) Then
                    Exit Sub
                End If
            End If

            Dim isDelete As Boolean
            Dim beforeItems As Object()
            Dim isKeyUpdated As Boolean = False

            isDelete = False
            If sender Is btnDenpyoDelete Then
                isDelete = True
            End If

            beforeItems = Nothing
            If CurrentFurikaeDenpyo IsNot Nothing Then
                ' The current voucher's values are snapshotted before UpdateFurikaeKey, so Confirm
                ' can later tell whether the update changed them.
                beforeItems = CType(CurrentFurikaeDenpyo.ItemArray.Clone(), Object())
            End If

            If sender IsNot uclBaseFunction Then
                isKeyUpdated = UpdateFurikaeKey(isDelete)
            End If

            If sender Is btnDenpyoAdd Then
                ' Setting the index to Count, one past the last key, points at a voucher that does
                ' not exist yet.
                CurrentKeyIndex = FurikaeKeyView.Count

            ElseIf sender Is btnPrevDenpyo Then
                If 0 < CurrentKeyIndex Then
                    CurrentKeyIndex -= 1
                End If

            ElseIf sender Is btnBaseAffirmation Then
                ' Confirm stays on the same voucher when its values changed. When nothing changed,
                ' it advances only if UpdateFurikaeKey reported no key update.
                If beforeItems IsNot Nothing AndAlso CurrentFurikaeDenpyo IsNot Nothing AndAlso _
                    Not beforeItems.SequenceEqual(CurrentFurikaeDenpyo.ItemArray) Then
                    '伝票の内容が変わった場合は現在の伝票に留まる
                ElseIf Not isKeyUpdated Then
                    CurrentKeyIndex += 1
                End If

                ' The index is capped at Count, so Confirm never goes beyond the new-voucher
                ' position.
                If FurikaeKeyView.Count < CurrentKeyIndex Then
                    CurrentKeyIndex = FurikaeKeyView.Count
                End If
            End If

            ' Every path that reaches here redraws the form from the updated CurrentKeyIndex.
            RefreshForm(False, True, True, 0, False)

        End If

    End Sub

    ''' <summary>
    ''' 振替伝票の入力内容をチェックします。
    ''' </summary>
    ''' <param name="closingKbn">終了区分</param>
    ''' <returns>続行可能な場合True</returns>
    ''' <remarks></remarks>
    Friend Function ValidateFurikaeDenpyo(ByVal closingKbn As Boolean) As Boolean
        ' Checks run only when IsSelectedNoKakuteiTsuki is true and the entered month and day fail
        ' IsKakuteiGappi. Otherwise the method returns True at once.
        If IsSelectedNoKakuteiTsuki() AndAlso Not IsKakuteiGappi(CInt(txtTsuki.CalculateValue), CInt(txtDay.CalculateValue)) Then
            Dim keyRow As Jalnorex.Ixvorio.Zai.Sw.Data.CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow

            If Not IsDecisionDenpyo() Then
                '未確定の仕訳がある場合

                Dim result As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_NoDecisionDenpyo", "", "", "", "", "", "")
                ' Cancel stops the switch. Yes confirms the pending row first and stops if that
                ' left isValidDenpyo false. Any other answer continues with the row unconfirmed.
                If result = DialogResult.Cancel Then
                    Return False
                End If
                If result = DialogResult.Yes Then
                    btnRowAffirmation_Click(btnRowAffirmation, New EventArgs())
                    If Not isValidDenpyo Then
                        Return False
                    End If
                End If
            End If

            If 0 < FurikaeData.C_ZaiFurikaeInfo.Count Then
                ' Compound accounts are counted with FukugoKamokuNaibuID inserted into
                ' FilterFukugoKanjo. For this check and those that follow, answering Yes returns
                ' focus to the account code and stops, and any other answer lets the switch
                ' continue.
                Dim fukugoCount As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("COUNT(MeisaiID)", String.Format(FilterFukugoKanjo, FukugoKamokuNaibuID)))
                Dim shokuchiCount As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("COUNT(MeisaiID)", FilterShokuchiKanjo))

                If 0 < fukugoCount AndAlso 0 < shokuchiCount AndAlso _
                    UIUtil.ShowMessage(UserContext, "Zai_Con_MixHukugoShokuchi", "", "", "", "", "", "") = DialogResult.Yes Then
                    '複合勘定と諸口勘定が混在している場合
                    SetFocusKamokuCode()
                    Return False
                End If
            End If

            ' A detached key row from a new dataset is filled with the current voucher's values
            ' and then overwritten with the header fields, so the duplicate check sees the values
            ' on screen.
            keyRow = New Jalnorex.Ixvorio.Zai.Sw.Data.CZaiFurikaeKeyData().C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow()
            If CurrentFurikaeDenpyo IsNot Nothing Then
                keyRow.ItemArray = CurrentFurikaeDenpyo.ItemArray
            End If
            GetFurikaeHeaderArea(keyRow)

            If IsDuplicationFurikaeKey(keyRow.DenpyoNumber, keyRow.DenpyoDate, keyRow.KessanKbn) AndAlso _
                UIUtil.ShowMessage(UserContext, "Zai_Con_MatchFurikaeDenpyo", "", "", "", "", "", "") = DialogResult.Yes Then
                '同じ振替伝票が存在する場合
                SetFocusKamokuCode()
                Return False
            End If

            ' On closing this check is skipped. The difference has its minus sign removed: debit
            ' 10,000 and credit 9,500 give -500, which is shown as "500".
            If Not closingKbn AndAlso KariTotalKingaku <> KashiTotalKingaku Then
                '借方・貸方の合計金額が一致しない場合

                If UIUtil.ShowMessage(UserContext, "Zai_Con_DifferenceKariKashi", _
                                      "KarikataKingaku", KariTotalKingaku.ToString("###,###,###,###,##0"), _
                                      "KashikataKingaku", KashiTotalKingaku.ToString("###,###,###,###,##0"), _
                                      "Sagaku", (KashiTotalKingaku - KariTotalKingaku).ToString("###,###,###,###,##0").Replace("-", String.Empty)) = DialogResult.Yes Then
                    SetFocusKamokuCode()
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 入力エリアの仕訳が確定済みか判定します。
    ''' </summary>
    ''' <returns>確定済みの場合True</returns>
    ''' <remarks></remarks>
    Private Function IsDecisionDenpyo() As Boolean
        ' The input area counts as confirmed unless it is in Add or Edit mode with pending
        ' content.
        Dim isDecision As Boolean = True

        If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Edit Then
            Dim state As ModifiedStateType = IsInputAreaModifiedState()

            ' A newly added row counts as pending only when at least one field, checkbox, note or
            ' check mark has a value. Any modified state always counts as pending.
            If (state = ModifiedStateType.Added AndAlso _
                (chkNaibuTorihikiKbn.Checked OrElse _
                 uclKariKamokuCode.DBValue IsNot DBNull.Value OrElse _
                 uclKariHojoCode.DBValue IsNot DBNull.Value OrElse _
                 uclKariBumonCode.DBValue IsNot DBNull.Value OrElse _
                 uclKariInputKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKariZeiritsuKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKariKazeiKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKariSeikyuKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKashiKamokuCode.DBValue IsNot DBNull.Value OrElse _
                 uclKashiHojoCode.DBValue IsNot DBNull.Value OrElse _
                 uclKashiBumonCode.DBValue IsNot DBNull.Value OrElse _
                 uclKashiInputKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKashiZeiritsuKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKashiKazeiKbn.DBValue IsNot DBNull.Value OrElse _
                 uclKashiSeikyuKbn.DBValue IsNot DBNull.Value OrElse _
                 txtKingaku.DBValue IsNot DBNull.Value OrElse _
                 uclTekiyo.DBValue IsNot DBNull.Value OrElse _
                 Not uclFusen.ClipNoteTitleText.Equals(String.Empty) OrElse _
                 Not uclFusen.ClipNoteText.Equals(String.Empty) OrElse _
                 uclFusen.ClipNoteColorType <> ZaiFwConst.ClipNoteColorType.None OrElse _
                 uclKakuninMark.GetKakuninMarkNaibuID() <> -1)) OrElse _
                state = ModifiedStateType.Modified OrElse _
                state = ModifiedStateType.ModifiedFunsenOnly Then
                '入力中または変更中の仕訳がある場合
                isDecision = False
            End If
        End If

        Return isDecision
    End Function

    ''' <summary>
    ''' ヘッダエリアの内容を振替伝票キーRowに設定します。
    ''' </summary>
    ''' <param name="row">振替伝票キーRow</param>
    ''' <remarks></remarks>
    Private Sub GetFurikaeHeaderArea(ByVal row As Jalnorex.Ixvorio.Zai.Sw.Data.CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)
        Dim denpyoDate As Date

        ' The closing kind is taken from the journal row of the first transfer row, using its
        ' debit ID, or its credit ID when the debit ID is null.
        If 0 < FurikaeData.C_ZaiFurikaeInfo.Count Then
            Dim kanriID As Integer = FurikaeData.C_ZaiFurikaeInfo(0).KariTanitsuUIKanriID
            If FurikaeData.C_ZaiFurikaeInfo(0).IsKariTanitsuUIKanriIDNull Then
                kanriID = FurikaeData.C_ZaiFurikaeInfo(0).KashiTanitsuUIKanriID
            End If
            row.NKessanKbn = GetShiwakeRowByKanriID(kanriID).NKessanKbn
        End If

        row.NDenpyoNumber = txtNo.DBValue
        denpyoDate = GetDenpyoDateNenGappi(CInt(txtTsuki.CalculateValue), CInt(txtDay.CalculateValue))
        row.NDenpyoMonth = txtTsuki.DBValue
        row.NDenpyoDay = txtDay.DBValue
        row.NDenpyoDate = denpyoDate

        ' Month 13 sets the month count to 13 directly, and GetTsukisu is used only for any other
        ' month.
        If txtTsuki.CalculateValue = 13D Then
            row.NTsukisu = 13
        Else
            row.NTsukisu = GetTsukisu(CInt(txtTsuki.CalculateValue), CInt(txtDay.CalculateValue))
        End If
    End Sub

#End Region

End Class
