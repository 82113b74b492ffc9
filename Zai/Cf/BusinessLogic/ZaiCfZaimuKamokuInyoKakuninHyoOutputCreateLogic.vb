' Produces the data for a listing that pairs each financial account with the CF items and CF
' adjustment items linked to it. CreateReportData loads the ledger accounts, the totals accounts
' and both link tables up front. It then walks the ledger accounts first and the totals accounts
' after them, filtering the link tables in memory by account ID and account kind (1 for ledger, 2
' for totals). Each match becomes one row of a single output dataset, and its kind label comes
' from a name lookup made per row. The finished dataset and an output flag are returned on a
' result object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財務科目ＣＦ調整科目印字項目出力ロジッククラス
''' </summary>
<ClassVersionAttribute("1.3.0")> _
Public Class ZaiCfZaimuKamokuInyoKakuninHyoOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " Publicメソッド "

    ''' <summary>
    ''' 帳票データ生成処理
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト情報</param>
    ''' <returns>出力結果データ</returns>
    Public Function CreateReportData(ByVal usercontext As UserContextData) As ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData
        ' Builds one output row per account and linked item. Unlinked accounts get one
        ' placeholder row, blank for ledger accounts and asterisks for totals accounts.
        Dim _zaiCfZaimuKamokuInyoKakuninHyoOutputResultData As New ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData
        ' 勘定科目情報を取得
        Dim _zaiCFKanjoKamokuDac As New Zai.Cf.DataAccess.ZaiCfCfKanjoKamokuDac
        ' The three trailing arguments are passed the same way to every data access call in
        ' this method.
        Dim _zaiCFKanjoKamoku As ZaiCFKanjoKamokuData = _
            _zaiCFKanjoKamokuDac.SelectInfoOrderByKamokuChar(usercontext.JimushoID, _
                                                        usercontext.Komonsaki.NaibuID, _
                                                        Nothing, Nothing, 0)
        ' 合計科目情報を取得（使用区分指定）
        Dim _zaiGokeiKamokuDac As New Zai.Cf.DataAccess.ZaiCfGokeiKamokuDac
        ' The True argument is the only difference from the other load calls. The totals rows are
        ' later read through M_ZaiGokeiKamoku.Count rather than Rows.Count.
        Dim _zaiGokeiKamokuData As ZaiGokeiKamokuData = _
            _zaiGokeiKamokuDac.SelectInfoShiyoKbn(usercontext.JimushoID, _
                                                  usercontext.Komonsaki.NaibuID, _
                                                  True, _
                                                  Nothing, Nothing, 0)
        ' 財務科目CF科目情報を取得
        Dim _zaiCfCfKamokuDac As New Zai.Cf.DataAccess.ZaiCfCfKamokuDac
        ' All links are loaded once, and each account then filters them in memory.
        Dim _cZaiCfKamokuInyoData As CZaiCfKamokuInyoData = _
                _zaiCfCfKamokuDac.SelectInfoCfKamokuInyo(usercontext.JimushoID, _
                                                         usercontext.Komonsaki.NaibuID, _
                                                         Nothing, Nothing, 0)
        ' 財務科目CF調整科目情報を取得
        Dim _zaiCfCfChoseiKamokuDac As New Zai.Cf.DataAccess.ZaiCfCfChoseiKamokuDac
        ' Like the CF links, every adjustment link for the office and client is read in one call.
        ' Each account filters these rows with DataTable.Select instead of querying again.
        Dim _cZaiCfChoseiKamokuInyoData As CZaiCfChoseiKamokuInyoData = _
                _zaiCfCfChoseiKamokuDac.SelectInfoCfChoseiKamokuInyo(usercontext.JimushoID, _
                                                         usercontext.Komonsaki.NaibuID, _
                                                         Nothing, Nothing, 0)
        ' Every output row, from both the ledger and the totals loops, is appended to this one
        ' dataset. It is attached to the result object only after both loops finish.
        Dim _cZaiCfZaimuKamokuInyoKakuninHyoOutputData As New CZaiCfZaimuKamokuInyoKakuninHyoOutputData
        ' A single row variable is reused throughout. Each branch assigns it a fresh NewC_... row
        ' before filling it, so no values carry over from the previous row.
        Dim _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow As CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow
        ' Both default to 0 and are not reset between accounts.
        Dim _previousCFChoseiKamokuNaibuID As Integer
        ' Holds the account ID of the last CF item row written. It is compared with the next
        ' candidate to drop repeats.
        Dim _previousZaimuKamokuNaibuID As Integer
        ' These start at an empty string and -1, so the first adjustment row is written unless
        ' its values match those starting values.
        Dim _checkChoseiInputKbn As String = String.Empty
        Dim _checkCFChoseiKamokuNaibuID As Integer = -1
        ' Together with the two lines above, this holds the full key of the last adjustment row
        ' written.
        Dim _checkCFChoseiKamokuShikibetsuKamokuNaibuID As Integer = -1
        ' The loop counters are declared at method scope. The inner counters are reused by both
        ' the ledger and the totals loops.
        Dim _iZaiCFKanjoKamoku As Integer
        Dim _iZaiGokeiKamoku As Integer
        Dim _iCfKamokuInyoData As Integer
        Dim _iCfChoseiKamokuInyoData As Integer
        ' All ledger accounts are written first, in the order SelectInfoOrderByKamokuChar
        ' returns them, and the totals accounts follow. Each account yields at least one row.
        For _iZaiCFKanjoKamoku = 0 To _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku.Rows.Count - 1
            'CF科目
            Dim selectRowCfKamokuInyoData As CZaiCfKamokuInyoData.CZaiCfKamokuInyoDataRow() = _
                DirectCast(_cZaiCfKamokuInyoData.CZaiCfKamokuInyoData.Select( _
             "ShikibetsuKamokuNaibuID = " _
            + _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).KamokuNaibuID.ToString() + " AND ShikibetsuKamokukbn = 1 ", _
             "CFKamokuCode"), CZaiCfKamokuInyoData.CZaiCfKamokuInyoDataRow())
            ' When an account has no CF item links, nothing is written here. The placeholder check
            ' after the adjustment block handles that case.
            If selectRowCfKamokuInyoData.Length > 0 Then
                For _iCfKamokuInyoData = 0 To selectRowCfKamokuInyoData.Length - 1
                    ' Only a row equal to the pair written just before it is skipped, so
                    ' duplicates collapse only when adjacent in CFKamokuCode order. This state
                    ' is not reset per account, so the comparison also spans the boundary
                    ' between two accounts.
                    If selectRowCfKamokuInyoData(_iCfKamokuInyoData).ShikibetsuKamokuNaibuID = _previousZaimuKamokuNaibuID _
                        AndAlso selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuNaibuID = _previousCFChoseiKamokuNaibuID Then
                        ' Worked example: account 5 has links with CFKamokuNaibuID 10, 10, 12
                        ' after sorting. The first 10 differs from the stored pair and is written.
                        ' The second 10 matches and is skipped. Then 12 is written.
                        Continue For
                    End If

                    ' The stored pair is updated only for rows that are written. A skipped row
                    ' leaves it unchanged.
                    _previousZaimuKamokuNaibuID = selectRowCfKamokuInyoData(_iCfKamokuInyoData).ShikibetsuKamokuNaibuID
                    _previousCFChoseiKamokuNaibuID = selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuNaibuID

                    '財務科目ごとに新規行を追加
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow


                    ' A new data access object and lookup is created for every output row. If the
                    ' lookup result is empty, the indexer on the fill line fails.
                    Dim _zaiCfKbnNameInfoDac As New Zai.Cf.DataAccess.ZaiCfKbnNameInfoDac
                    ' Kind "4" labels CF item rows and "3" labels adjustment rows. An empty
                    ' result makes M_ZaiKbnNameInfo(0) throw.
                    Dim _zaiKbnNameInfoData As ZaiKbnNameInfoData _
                        = _zaiCfKbnNameInfoDac.SelectInfoKbnName38andShikibetsuKamokuKbn(usercontext.JimushoID, "4", Nothing, Nothing, 0)

                    '新規行にデータを移す
                    With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                        ' The account code is taken as text from KamokuCodeChar. The code is
                        ' written as it stands, with no spaces removed.
                        .ZaimuCode = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).KamokuCodeChar
                        ' Both half-width spaces and full-width (U+3000) spaces are removed. For
                        ' example, "Cash  Deposit" becomes "CashDeposit".
                        .ZaimuName = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                        .CFChoseiCode = selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuCode
                        .CFChoseiName = selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuName
                        ' Only the first entry of the lookup is used, through its KbnNameItemName2
                        ' field. Any further entries are ignored.
                        .CFChoseiShikibetsuKbn = _zaiKbnNameInfoData.M_ZaiKbnNameInfo(0).KbnNameItemName2
                    End With

                    ' Rows are appended in loop order. Within one account, CF items come first in
                    ' CFKamokuCode order, followed by adjustment items.
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                Next

            End If

            'CF調整科目
            Dim selectRowCfChoseiKamokuInyoData As CZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoDataRow() = _
               DirectCast(_cZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoData.Select( _
            "ShikibetsuKamokuNaibuID = " _
           + _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).KamokuNaibuID.ToString() + " AND ShikibetsuKamokukbn = 1 ", _
            "ChoseiKamokuCode"), CZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoDataRow())
            ' As with CF items, an empty match writes nothing here and leaves the decision to the
            ' placeholder check.
            If selectRowCfChoseiKamokuInyoData.Length > 0 Then
                For _iCfChoseiKamokuInyoData = 0 To selectRowCfChoseiKamokuInyoData.Length - 1
                    ' The key includes ChoseiInputKbn, so the same adjustment item under a
                    ' different input kind still gets its own row. Only rows adjacent in
                    ' ChoseiKamokuCode order are collapsed, and the state carries over between
                    ' accounts.
                    If selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiInputKbn.Equals(_checkChoseiInputKbn) _
                        AndAlso selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuNaibuID = _checkCFChoseiKamokuNaibuID _
                        AndAlso selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ShikibetsuKamokuNaibuID = _checkCFChoseiKamokuShikibetsuKamokuNaibuID Then
                        ' Worked example: the sorted rows are (kind "A", item 7, account 5), then
                        ' (kind "A", item 7, account 5), then (kind "B", item 7, account 5). The
                        ' second row is skipped. The third is written because only its input kind
                        ' differs.
                        Continue For
                    End If

                    ' All three key parts are updated together after a row passes the check, so
                    ' the next row is compared with the full key of this one.
                    _checkChoseiInputKbn = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiInputKbn
                    _checkCFChoseiKamokuNaibuID = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuNaibuID
                    _checkCFChoseiKamokuShikibetsuKamokuNaibuID = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ShikibetsuKamokuNaibuID

                    '財務科目ごとに新規行を追加
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow

                    ' The kind-"3" name is fetched again for every adjustment row, just as the
                    ' kind-"4" name is fetched again for every CF row.
                    Dim _zaiCfKbnNameInfoDac As New Zai.Cf.DataAccess.ZaiCfKbnNameInfoDac
                    ' Same lookup as for CF items, but with kind "3" for adjustment items.
                    Dim _zaiKbnNameInfoData As ZaiKbnNameInfoData _
                        = _zaiCfKbnNameInfoDac.SelectInfoKbnName38andShikibetsuKamokuKbn(usercontext.JimushoID, "3", Nothing, Nothing, 0)


                    '新規行にデータを移す
                    With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                        ' The account columns are filled the same way as for CF item rows. Only
                        ' the item code, item name and kind label differ.
                        .ZaimuCode = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).KamokuCodeChar
                        .ZaimuName = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                        .CFChoseiCode = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuCode
                        .CFChoseiName = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuName
                        ' With the kind "3" lookup, this label sets adjustment rows apart from CF
                        ' item rows of the same account.
                        .CFChoseiShikibetsuKbn = _zaiKbnNameInfoData.M_ZaiKbnNameInfo(0).KbnNameItemName2
                    End With

                    ' These rows are appended after any CF item rows of the same account.
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                Next
            End If
            'CF科目とCF調整科目、両方未設定
            If selectRowCfKamokuInyoData.Length <= 0 AndAlso selectRowCfChoseiKamokuInyoData.Length <= 0 Then
                '財務科目ごとに新規行を追加
                _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow

                '新規行にデータを移す
                With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                    .ZaimuCode = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).KamokuCodeChar
                    .ZaimuName = _zaiCFKanjoKamoku.M_ZaiCFKanjoKamoku(_iZaiCFKanjoKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                    ' Ledger placeholders leave the code, name and kind blank. They show the
                    ' account with nothing linked.
                    .CFChoseiCode = String.Empty
                    .CFChoseiName = String.Empty
                    .CFChoseiShikibetsuKbn = String.Empty
                End With

                _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
            End If
        Next

        ' Totals accounts have no duplicate check and no sort order in Select, so every linked
        ' row is printed in table order.
        For _iZaiGokeiKamoku = 0 To _zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
            'CF科目
            Dim selectRowCfKamokuInyoData As CZaiCfKamokuInyoData.CZaiCfKamokuInyoDataRow() = _
              DirectCast(_cZaiCfKamokuInyoData.CZaiCfKamokuInyoData.Select( _
           "ShikibetsuKamokuNaibuID = " _
          + _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).GokeiNaibuID.ToString() + " AND ShikibetsuKamokukbn = 2 "), _
           CZaiCfKamokuInyoData.CZaiCfKamokuInyoDataRow())
            ' The kind name is fetched again for every row, though it depends only on
            ' JimushoID and the kind. Entry (0) must exist, or the indexer throws.
            If selectRowCfKamokuInyoData.Length > 0 Then
                ' Unlike the ledger loop, there is no comparison with a previous row here. Two
                ' identical links for a totals account produce two output rows.
                For _iCfKamokuInyoData = 0 To selectRowCfKamokuInyoData.Length - 1

                    Dim _zaiCfKbnNameInfoDac As New Zai.Cf.DataAccess.ZaiCfKbnNameInfoDac
                    Dim _zaiKbnNameInfoData As ZaiKbnNameInfoData _
                        = _zaiCfKbnNameInfoDac.SelectInfoKbnName38andShikibetsuKamokuKbn(usercontext.JimushoID, "4", Nothing, Nothing, 0)

                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow

                    '新規行にデータを移す
                    With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                        ' Totals rows take their code from GokeiCodeChar and their name from
                        ' HyojiName, in place of the ledger fields.
                        .ZaimuCode = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).GokeiCodeChar
                        .ZaimuName = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                        .CFChoseiCode = selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuCode
                        .CFChoseiName = selectRowCfKamokuInyoData(_iCfKamokuInyoData).CFKamokuName
                        ' The same first-entry rule applies as in the ledger loop. An empty lookup
                        ' result makes this line throw.
                        .CFChoseiShikibetsuKbn = _zaiKbnNameInfoData.M_ZaiKbnNameInfo(0).KbnNameItemName2
                    End With

                    ' For each totals account, its CF item rows are appended before its adjustment
                    ' rows. All totals rows follow every ledger row.
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                Next
            End If

            'CF調整科目
            Dim selectRowCfChoseiKamokuInyoData As CZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoDataRow() = _
              DirectCast(_cZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoData.Select( _
               "ShikibetsuKamokuNaibuID = " _
              + _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).GokeiNaibuID.ToString() + " AND ShikibetsuKamokukbn = 2 "), _
              CZaiCfChoseiKamokuInyoData.CZaiCfChoseiKamokuInyoDataRow())
            ' Adjustment links for totals accounts are matched with ShikibetsuKamokukbn = 2. They
            ' are written without the input-kind comparison used for ledger accounts.
            If selectRowCfChoseiKamokuInyoData.Length > 0 Then

                For _iCfChoseiKamokuInyoData = 0 To selectRowCfChoseiKamokuInyoData.Length - 1

                    ' Kind "3" is used here, matching the ledger adjustment rows.
                    Dim _zaiCfKbnNameInfoDac As New Zai.Cf.DataAccess.ZaiCfKbnNameInfoDac
                    Dim _zaiKbnNameInfoData As ZaiKbnNameInfoData _
                        = _zaiCfKbnNameInfoDac.SelectInfoKbnName38andShikibetsuKamokuKbn(usercontext.JimushoID, "3", Nothing, Nothing, 0)

                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow


                    '新規行にデータを移す
                    With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                        .ZaimuCode = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).GokeiCodeChar
                        .ZaimuName = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                        ' The adjustment code and name fill the same CFChoseiCode and CFChoseiName
                        ' columns that CF item rows use.
                        .CFChoseiCode = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuCode
                        .CFChoseiName = selectRowCfChoseiKamokuInyoData(_iCfChoseiKamokuInyoData).ChoseiKamokuName
                        .CFChoseiShikibetsuKbn = _zaiKbnNameInfoData.M_ZaiKbnNameInfo(0).KbnNameItemName2
                    End With

                    ' Rows keep the order of the unsorted Select result, so their sequence follows
                    ' the link table.
                    _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                Next

            End If
            'CF科目とCF調整科目、両方未設定
            If selectRowCfKamokuInyoData.Length <= 0 AndAlso selectRowCfChoseiKamokuInyoData.Length <= 0 Then
                '財務科目ごとに新規行を追加
                _cZaiCfZaimuKamokuInyoKakuninHyoOutputRow = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.NewC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow

                '新規行にデータを移す
                With DirectCast(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow, CZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
                    ' The placeholder still carries the totals account code and the space-stripped
                    ' name, so the account appears on the listing.
                    .ZaimuCode = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).GokeiCodeChar
                    .ZaimuName = _zaiGokeiKamokuData.M_ZaiGokeiKamoku(_iZaiGokeiKamoku).HyojiName.Replace(" ", "").Replace("　", "")
                    ' Totals accounts with no links print asterisks rather than blanks, which
                    ' marks them apart from ledger accounts.
                    .CFChoseiCode = "****"
                    ' The code placeholder is four asterisks and the name placeholder is twenty,
                    ' while the kind column stays blank.
                    .CFChoseiName = "********************"
                    .CFChoseiShikibetsuKbn = String.Empty
                End With

                _cZaiCfZaimuKamokuInyoKakuninHyoOutputData.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput.AddC_ZaiCfZaimuKamokuInyoKakuninHyoOutputRow(_cZaiCfZaimuKamokuInyoKakuninHyoOutputRow)
            End If
        Next

        ' The dataset is attached only here, after both loops, so the result exposes the complete
        ' set of rows.
        _zaiCfZaimuKamokuInyoKakuninHyoOutputResultData.ZaimuKakuninHyoZaiOutputDs = _cZaiCfZaimuKamokuInyoKakuninHyoOutputData
        ' This is set to True even when no rows were added.
        _zaiCfZaimuKamokuInyoKakuninHyoOutputResultData.OutputDataFlg = True

        ' Any exception from a data access call or an empty kind lookup ends the method before
        ' this return, and no partial result is returned.
        Return _zaiCfZaimuKamokuInyoKakuninHyoOutputResultData
    End Function

#End Region

End Class
