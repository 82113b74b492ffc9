' Copies description settings from a source client into the client held in the user context, which
' is the destination. GetInyoKomonsakiData checks the source first: it must appear in the office's
' client list, must have basic financial data, and must use the same account system as the
' destination. It then returns the source's latest internal ID, its display name and its two
' transitional-measure usage lists, or else an error code. InyoTekiyoInfo loads source and
' destination tables through one result DAC and rewrites only the categories whose flags are set:
' sub-accounts, associations, keys, codes and journal dictionary entries. Billing categories
' missing from the master lists fall back to "1", and the result is written with UppdateData.
' InyoDataZeiritsuCheck passes the same flags to a separate DAC check.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Has no fields, and every method creates its own DAC and logic instances, so calls share no state
''' through this object.
''' </summary>
Public Class ZaiSpTekiyoInyoInfoBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 引用元顧問先の財務データをチェックし、顧問先情報を取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="inyomotoKomonsakiID">引用元顧問先ID</param>
    ''' <returns>ZaiSpTekiyoInyoInfoResultData</returns>
    Public Function GetInyoKomonsakiData(ByVal userContext As UserContextData, ByVal inyomotoKomonsakiID As String) As Sp.Data.ZaiSpTekiyoInyoInfoResultData
        ' Starts with no error code; every early return sets ErrorCode, and the success path sets
        ' it to an empty string.
        Dim resultData As New Sp.Data.ZaiSpTekiyoInyoInfoResultData
        ' Loads the office's client list with the optional middle arguments omitted; the client
        ' lookup below filters this set, so a client outside it counts as not found.
        Dim cmmKomonsakiInfoData As Fw.Data.CmmKomonsakiInfoData = New Sp.DataAccess.CmmSpKomonsakiInfoDac().SelectInfoSpIdx1(userContext.JimushoID, , , 0)
        ' The ID is inserted unquoted into the filter expression. The descending sort puts the
        ' entry with the latest FromJigyoNendo first, then ToJigyoNendo, then the highest NaibuID;
        ' e.g. entries for 2022 and 2023 give the 2023 entry as row 0, which every later step
        ' uses.
        Dim komonsakiRows As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow() = cmmKomonsakiInfoData.M_CmmKomonsakiInfo.Select(String.Format("KomonsakiID = {0}", inyomotoKomonsakiID), "FromJigyoNendo DESC ,ToJigyoNendo DESC ,NaibuID DESC")

        If komonsakiRows.Length = 0 Then
            ' 対象顧問先テーブルに存在しない場合(権限のない顧問先)はエラーとする
            resultData.ErrorCode = "Kkt_Err_NotFoundClient"
            Return resultData
        End If

        ' 財務基本情報取得
        Dim zaiBasicInfoDacInyomoto As New Fw.DataAccess.ZaiBasicInfoDac
        ' Basic info is read for the source's latest internal ID chosen above, not for any earlier
        ' fiscal-year entry.
        Dim zaiBasicInfoDataInyomoto As Fw.Data.ZaiBasicInfoData = zaiBasicInfoDacInyomoto.SelectInfo(userContext.JimushoID, komonsakiRows(0).NaibuID, , , 0)

        ' 財務データが選択されていない場合はエラーとする
        If zaiBasicInfoDataInyomoto.M_ZaiBasicInfo.Count = 0 Then
            resultData.ErrorCode = "Zai_Err_ZaimuNoSentaku"
            Return resultData
        End If

        ' 勘定科目体系が異なる場合、後続のチェックは実施しない
        Dim zaiBasicInfoDataInyosaki As Fw.Data.ZaiBasicInfoData = zaiBasicInfoDacInyomoto.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , 0)
        If Not zaiBasicInfoDataInyomoto.M_ZaiBasicInfo(0).KamokuTaikeiID = zaiBasicInfoDataInyosaki.M_ZaiBasicInfo(0).KamokuTaikeiID Then
            resultData.ErrorCode = "Zai_Err_DifferenceKamokutaikei"
            Return resultData
        End If

        ' 経過措置使用区分
        Dim zaiSpTekiyoInyoInfoDac As New Sp.DataAccess.ZaiSpTekiyoInyoInfoDac
        ' The flag selects which usage list is read: True feeds UseKeikasochiOutSide and False
        ' feeds UseKeikasochiKimatsu, both for the source client.
        Dim isKeikasochiOutSide As List(Of Integer) = zaiSpTekiyoInyoInfoDac.GetInvoiceKeikasochiUse(userContext.JimushoID, komonsakiRows(0).NaibuID, True)
        Dim isKeikasochiKimatu As List(Of Integer) = zaiSpTekiyoInyoInfoDac.GetInvoiceKeikasochiUse(userContext.JimushoID, komonsakiRows(0).NaibuID, False)

        resultData.UseKeikasochiOutSide = isKeikasochiOutSide
        resultData.UseKeikasochiKimatsu = isKeikasochiKimatu

        ' An empty error code tells the caller all three checks passed and the remaining fields
        ' are filled.
        resultData.ErrorCode = String.Empty
        resultData.KomonsakiNaibuID = komonsakiRows(0).NaibuID
        resultData.KomonsakiName = komonsakiRows(0).HyojiName

        Return resultData
    End Function

    ''' <summary>
    ''' 摘要情報をユーザーコンテキストの顧問先に引用する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="inyomotoKomonsakiNaibuID">引用元顧問先内部ID</param>
    ''' <param name="rensoKbn">連想区分</param>
    ''' <param name="keyKbn">キー区分</param>
    ''' <param name="codeKbn">コード区分</param>
    ''' <param name="jishoKbn">仕訳区分</param>
    ''' <param name="hojoKbn">補助区分</param>
    Public Sub InyoTekiyoInfo(ByVal userContext As UserContextData, ByVal inyomotoKomonsakiNaibuID As Integer, ByVal rensoKbn As Boolean, _
                              ByVal keyKbn As Boolean, ByVal codeKbn As Boolean, ByVal jishoKbn As Boolean, ByVal hojoKbn As Boolean)

        '例外をスローするとロールバックされる

        Dim tekiyoInfoResultDac As New Sp.DataAccess.ZaiSpTekiyoInyoInfoResultDac
        ' One load brings back both the source (Inyomoto) and destination (Inyosaki) tables for
        ' the chosen categories; the sections below edit this object, and the same object is
        ' written back at the end.
        Dim tekiyoInfoResultData As Sp.Data.ZaiSpTekiyoInfoResultData = tekiyoInfoResultDac.GetData(userContext, inyomotoKomonsakiNaibuID, rensoKbn, keyKbn, codeKbn, jishoKbn, hojoKbn)

        ' This split date feeds both billing category lists below, so both lists use the same
        ' cut-off.
        Dim splitDate As DateTime = Fw.BusinessLogic.ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, Fw.Data.ZaiFwConst.KiKbn.Toki)

        ' This list uses only the destination's transitional flags and is consulted only for
        ' journal dictionary detail lines.
        Dim seikyuKbnList As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData) = New Fw.BusinessLogic.ZaiFwSeikyuKbnLogic().GetSeikyuKbn( _
            userContext, splitDate, _
            tekiyoInfoResultData.InyosakiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, _
            tekiyoInfoResultData.InyosakiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        ' The master list also uses the context client's FromJigyoNendo and is consulted for
        ' sub-accounts, associations, key details and codes.
        Dim seikyuKbnListMaster As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData) = New Fw.BusinessLogic.ZaiFwSeikyuKbnLogic().GetSeikyuKbnMaster( _
            userContext, userContext.Komonsaki.FromJigyoNendo, splitDate, _
            tekiyoInfoResultData.InyosakiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, _
            tekiyoInfoResultData.InyosakiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        'ValidateDetailに関してはインポート側でチェック済みのため
        '制御文字のチェックを行わない

        '補助科目
        If hojoKbn Then
            ' A fresh history dataset is used, so it holds only the rows this loop adds.
            tekiyoInfoResultData.HistoryMasterData = New Fw.Data.ZaiHistoryMasterData
            For Each row As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In tekiyoInfoResultData.InyomotoHojoKamokuData.M_ZaiHojoKamoku

                Dim kamokuNaibuID As Integer = row.KamokuNaibuID
                Dim hojoCode As String = row.HojoCode

                ' A nonzero Length counts as True. Because new rows are added to this same table,
                ' a second source row with the same account and code is also skipped; only the
                ' first copy is kept.
                If tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoCode = '{1}'", kamokuNaibuID, hojoCode)).Length Then
                    '引用先に同じコードが存在する場合処理を飛ばす
                    Continue For
                End If

                Dim newRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow = tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
                newRow.JimushoID = userContext.JimushoID
                newRow.NaibuID = userContext.Komonsaki.NaibuID

                newRow.KamokuNaibuID = row.KamokuNaibuID

                ' This search also sees rows added earlier in this loop, so new IDs keep rising.
                ' Example: the destination has HojoNaibuID 1, 2 and 5 under one account; the next
                ' new code gets 6, and the one after it gets 7.
                Dim FindRows As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0}", row.KamokuNaibuID), "HojoNaibuID DESC")
                ' A blank or all-space code always gets HojoNaibuID 0. The first code under an
                ' account with no rows gets 1.
                If row.HojoCode.Trim.Equals(String.Empty) Then
                    newRow.HojoNaibuID = 0
                ElseIf FindRows.Length = 0 Then
                    newRow.HojoNaibuID = 1
                Else
                    newRow.HojoNaibuID = FindRows(0).HojoNaibuID + 1
                End If

                newRow.HojoCode = row.HojoCode
                newRow.HojoName = row.HojoName
                newRow.HyojiName = row.HyojiName
                newRow.Furigana = row.Furigana
                newRow.NKazeiKbn = row.NKazeiKbn
                newRow.ZeirituKbn = row.ZeirituKbn
                newRow.ZeiritsuHenkoKbn = row.ZeiritsuHenkoKbn
                newRow.InputKbn = row.InputKbn

                ' 請求区分の存在チェック
                If row.IsSeikyuKbnNull = False AndAlso seikyuKbnListMaster.FirstOrDefault(Function(x) x.SeikyuKbn = row.SeikyuKbn) Is Nothing Then
                    ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                    newRow.SeikyuKbn = "1"
                    newRow.TokureiName = String.Empty
                Else
                    newRow.SeikyuKbn = row.SeikyuKbn
                    newRow.TokureiName = row.TokureiName
                End If

                ' Adding the row here makes it visible to the duplicate check and ID search for
                ' later source rows, and to the journal sub-account lookups further down.
                tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(newRow)

                'その他補助科目の名称登録-------------------------------------------

                Dim historyRow As Fw.Data.ZaiHistoryMasterData.M_ZaiHistoryMasterRow = tekiyoInfoResultData.HistoryMasterData.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
                historyRow.JimushoID = userContext.JimushoID
                historyRow.NaibuID = userContext.Komonsaki.NaibuID

                historyRow.MasterKbn = "1"
                ' Date.Now is read separately here and for LastUpdateTime, so the two stamps can
                ' differ slightly.
                historyRow.TimeStampDate = Date.Now
                historyRow.ActionKbn = "00"
                historyRow.UserID = userContext.User.UserID
                historyRow.NKamokuNaibuID = newRow.NKamokuNaibuID
                historyRow.NHojoNaibuID = newRow.NHojoNaibuID
                historyRow.SetBumonNaibuIDNull()
                historyRow.NCode = newRow.NHojoCode
                historyRow.NName = newRow.NHyojiName
                historyRow.LastUpdateUserID = userContext.User.UserID
                historyRow.LastUpdateTime = Date.Now
                tekiyoInfoResultData.HistoryMasterData.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(historyRow)
            Next
        End If

        '連想
        If rensoKbn Then
            ' Association rows are edited in place: they are moved to the destination's internal
            ' ID and keep all other values.
            For Each renso As Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow In tekiyoInfoResultData.TekiyoRensoData.M_ZaiTekiyoRenso
                renso.NaibuID = userContext.Komonsaki.NaibuID

                ' 請求区分の存在チェック
                If renso.IsSeikyuKbnNull = False Then
                    ' Only non-null billing categories are checked; a category missing from the
                    ' master list becomes "1" and loses its special-case name.
                    If seikyuKbnListMaster.FirstOrDefault(Function(x) x.SeikyuKbn = renso.SeikyuKbn) Is Nothing Then
                        ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                        renso.SeikyuKbn = "1"
                        renso.TokureiName = String.Empty
                    End If
                End If
            Next
        End If

        'キー
        If keyKbn Then
            ' Key header rows only change owner; only the detail rows below carry billing
            ' categories to check.
            For Each key As Fw.Data.ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow In tekiyoInfoResultData.TekiyoKeyData.M_ZaiTekiyoKey
                key.NaibuID = userContext.Komonsaki.NaibuID
            Next

            For Each keyMeisai As Fw.Data.ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow In tekiyoInfoResultData.TekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai
                keyMeisai.NaibuID = userContext.Komonsaki.NaibuID

                ' 請求区分の存在チェック
                If keyMeisai.IsSeikyuKbnNull = False Then
                    ' Same fallback as for associations: a category not in the master list becomes
                    ' "1" with an empty special-case name.
                    If seikyuKbnListMaster.FirstOrDefault(Function(x) x.SeikyuKbn = keyMeisai.SeikyuKbn) Is Nothing Then
                        ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                        keyMeisai.SeikyuKbn = "1"
                        keyMeisai.TokureiName = String.Empty
                    End If
                End If
            Next
        End If

        ' コード
        If codeKbn Then
            ' Code rows are moved to the destination's internal ID in place, with the same billing
            ' category fallback.
            For Each code As Fw.Data.ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow In tekiyoInfoResultData.TekiyoCodeData.M_ZaiTekiyoCode
                code.NaibuID = userContext.Komonsaki.NaibuID

                ' 請求区分の存在チェック
                If code.IsSeikyuKbnNull = False Then
                    If seikyuKbnListMaster.FirstOrDefault(Function(x) x.SeikyuKbn = code.SeikyuKbn) Is Nothing Then
                        ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                        code.SeikyuKbn = "1"
                        code.TokureiName = String.Empty
                    End If
                End If
            Next
        End If

        ' 仕訳
        If jishoKbn Then
            'InsertDataに追加
            Dim shiwakeJishoData As New Fw.Data.ZaiShiwakeJishoData
            ' Headers and details are rebuilt into these new tables. The loaded header table is
            ' still used as the lookup source until it is replaced at the end of this block.
            Dim shiwakeJishoMeisaiData As New Fw.Data.ZaiShiwakeJishoMeisaiData
            ' Despite its name, True means the current line is still kept. The line is written
            ' only if this is still True after the sub-account and department checks.
            Dim isInOmit As Boolean
            Dim inyomotoBasicInfoData As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = tekiyoInfoResultData.InyomotoBasicInfoData.M_ZaiBasicInfo(0)
            Dim inyosakiBasicInfoData As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = tekiyoInfoResultData.InyosakiBasicInfoData.M_ZaiBasicInfo(0)

            ' An empty filter returns every line, ordered by dictionary code and then detail ID;
            ' this order decides the new detail numbering.
            For Each viewRow As Fw.Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow In tekiyoInfoResultData.ShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisai.Select("", "JishoCode ASC, MeisaiID ASC")
                Dim shiwakeJishoRow As Fw.Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow()
                Dim findRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
                ' VB keeps the values of these locals across loop passes because they have no
                ' initializer, but every path that keeps a line assigns all four.
                Dim kariHojoNaibuID As Integer
                Dim kariBumonNaibuID As Integer
                Dim kashiHojoNaibuID As Integer
                Dim kashiBumonNaibuID As Integer
                Dim findBumonRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()

                ' A blank debit sub-account code keeps the line; -1 later becomes DBNull.
                If viewRow.KariHojoCode.Trim.Equals(String.Empty) Then
                    isInOmit = True
                    kariHojoNaibuID = -1
                Else
                    ' 補助コードの存在チェック（借方）
                    findRow = tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoCode = '{1}'", viewRow.KariKamokuNaibuID, viewRow.KariHojoCode))
                    ' The match can be a sub-account added by the sub-account section above. If
                    ' there is no match, the keep flag stays False from its reset and the line is
                    ' dropped.
                    If 0 < findRow.Length Then
                        isInOmit = True
                        kariHojoNaibuID = findRow(0).HojoNaibuID
                    End If
                End If

                ' 補助コードのみに拘り過ぎると、部門の存在チェックを行う機会が無くなる為
                ' 補助コードが不正な時点でも後続のチェックは必要だがロジックが複雑になる為、補助が不正の場合は後続処理を行わない
                ' （デメリットとしては補助コードを２つ間違えていた場合１度目のエラーと同時に吸収される）
                If isInOmit Then
                    ' 補助コードの存在チェック（貸方）
                    If viewRow.KashiHojoCode.Trim.Equals(String.Empty) Then
                        ' A blank credit code means no sub-account, marked -1 like the debit side.
                        kashiHojoNaibuID = -1
                    Else
                        findRow = tekiyoInfoResultData.InyosakiHojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoCode = '{1}'", viewRow.KashiKamokuNaibuID, viewRow.KashiHojoCode))

                        ' The credit sub-account is matched by account and code in the
                        ' destination's sub-account table, including any rows added above.
                        If 0 < findRow.Length Then
                            isInOmit = True
                            kashiHojoNaibuID = findRow(0).HojoNaibuID
                        Else
                            'エラー　その他で消されている
                            isInOmit = False
                        End If
                    End If
                End If

                If isInOmit Then
                    ' If the destination does not use departments, both sides get no department,
                    ' whatever the source held.
                    If inyosakiBasicInfoData.BumonKanriShiyoKbn = False Then
                        ' 引用先が部門を使用しない場合は部門なし
                        kariBumonNaibuID = -1
                        kashiBumonNaibuID = -1
                    Else
                        ' 部門存在チェック（借方）
                        If inyomotoBasicInfoData.BumonKanriShiyoKbn Then
                            ' 部門が存在しない場合は仕訳明細行を飛ばす
                            If viewRow.KariBumonCode.Trim.Equals(String.Empty) Then
                                kariBumonNaibuID = -1
                            Else
                                findBumonRow = tekiyoInfoResultData.BumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", viewRow.KariBumonCode))

                                If 0 < findBumonRow.Length Then
                                    kariBumonNaibuID = findBumonRow(0).BumonNaibuID
                                Else
                                    'エラー　その他で消されている
                                    isInOmit = False
                                End If
                            End If
                        ElseIf inyomotoBasicInfoData.BumonKanriShiyoKbn = False Then
                            ' When the source has no departments, the line is kept with no
                            ' department only if the debit account does not use departments;
                            ' otherwise it is dropped.
                            If viewRow.KariBumonShiyoKbn = False Then
                                '使用しない>使用するに変更されていた場合は、ブランク処理して登録する
                                kariBumonNaibuID = -1
                            Else
                                ' 部門が無く、科目が部門を使用する場合は仕訳明細行を飛ばす
                                isInOmit = False
                            End If
                        End If

                        ' Credit departments follow the same rules as debit ones, but only after
                        ' the debit side passed.
                        If isInOmit Then
                            '借方の部門でエラーがある場合、貸方の部門チェックは行わない
                            If inyomotoBasicInfoData.BumonKanriShiyoKbn Then
                                ' 部門が存在しない場合は仕訳明細行を飛ばす
                                If viewRow.KashiBumonCode.Trim.Equals(String.Empty) Then
                                    kashiBumonNaibuID = -1
                                Else
                                    findBumonRow = tekiyoInfoResultData.BumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", viewRow.KashiBumonCode))

                                    If 0 < findBumonRow.Length Then
                                        kashiBumonNaibuID = findBumonRow(0).BumonNaibuID
                                    Else
                                        'エラー　その他で消されている
                                        isInOmit = False
                                    End If
                                End If
                            ElseIf inyomotoBasicInfoData.BumonKanriShiyoKbn = False Then
                                If viewRow.KashiBumonShiyoKbn = False Then
                                    '使用しない>使用するに変更されていた場合は、ブランク処理して登録する
                                    kashiBumonNaibuID = -1
                                Else
                                    ' 部門が無く、科目が部門を使用する場合は仕訳明細行を飛ばす
                                    isInOmit = False
                                End If
                            End If
                        End If
                    End If
                End If

                ' The loaded header for this dictionary ID, with entry style 0, supplies the code
                ' and names for the new header.
                If isInOmit = True Then
                    ' 科目・部門はエラー無し
                    shiwakeJishoRow = tekiyoInfoResultData.ShiwakeJishoData.M_ZaiShiwakeJisho.Select( _
                        String.Format("EntryStyleKbn = {0} AND JishoID = {1}", 0, viewRow.JishoID))

                    Dim isSeikyuKbnMstError As Boolean = False
                    ' A header is created only once per dictionary ID, for the first line of that
                    ' ID that is kept.
                    If shiwakeJishoData.M_ZaiShiwakeJisho.Select( _
                        String.Format("EntryStyleKbn = {0} AND JishoID = {1}", 0, viewRow.JishoID)).Length = 0 Then
                        Dim newRow As Fw.Data.ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow = shiwakeJishoData.M_ZaiShiwakeJisho.NewM_ZaiShiwakeJishoRow
                        newRow.JimushoID = userContext.JimushoID
                        newRow.NaibuID = userContext.Komonsaki.NaibuID
                        newRow.EntryStyleKbn = 0
                        newRow.JishoID = viewRow.JishoID
                        newRow.JishoCode = shiwakeJishoRow(0).JishoCode
                        newRow.TorihikiTekiyoName = shiwakeJishoRow(0).TorihikiTekiyoName
                        newRow.TorihikiTekiyoNameFurigana = shiwakeJishoRow(0).TorihikiTekiyoNameFurigana
                        shiwakeJishoData.M_ZaiShiwakeJisho.AddM_ZaiShiwakeJishoRow(newRow)
                    End If

                    Dim newMeisaiRow As Fw.Data.ZaiShiwakeJishoMeisaiData.M_ZaiShiwakeJishoMeisaiRow = shiwakeJishoMeisaiData.M_ZaiShiwakeJishoMeisai.NewM_ZaiShiwakeJishoMeisaiRow
                    newMeisaiRow.JimushoID = userContext.JimushoID
                    newMeisaiRow.NaibuID = userContext.Komonsaki.NaibuID
                    newMeisaiRow.JishoID = viewRow.JishoID
                    Dim maxMeisaiID As Integer = shiwakeJishoMeisaiData.M_ZaiShiwakeJishoMeisai.Select(String.Format("JishoID = {0}", viewRow.JishoID)).Length + 1
                    newMeisaiRow.MeisaiID = maxMeisaiID
                    newMeisaiRow.KariKamokuNaibuID = viewRow.KariKamokuNaibuID
                    ' The -1 marker is stored as DBNull through the N-prefixed property; any other
                    ' value is stored as the ID.
                    If kariHojoNaibuID = -1 Then
                        newMeisaiRow.NKariHojoNaibuID = DBNull.Value
                    Else
                        newMeisaiRow.KariHojoNaibuID = kariHojoNaibuID
                    End If

                    If kariBumonNaibuID = -1 Then
                        newMeisaiRow.NKariBumonNaibuID = DBNull.Value
                    Else
                        newMeisaiRow.KariBumonNaibuID = kariBumonNaibuID
                    End If

                    newMeisaiRow.KariInputKbn = viewRow.KariInputKbn
                    newMeisaiRow.KariZeiritsuKbn = viewRow.KariZeiritsuKbn
                    newMeisaiRow.KariKazeiKbn = viewRow.KariKazeiKbn

                    ' 借方請求区分の存在チェック
                    If viewRow.IsKariSeikyuKbnNull = False AndAlso seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = viewRow.KariSeikyuKbn) Is Nothing Then
                        ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                        ' 他の請求区分もマスターの請求区分に存在しない場合、１つの仕訳に１回だけ上記の処理が呼ばれる
                        isSeikyuKbnMstError = True
                        newMeisaiRow.KariSeikyuKbn = "1"
                    Else
                        newMeisaiRow.KariSeikyuKbn = viewRow.KariSeikyuKbn
                    End If

                    newMeisaiRow.KashiKamokuNaibuID = viewRow.KashiKamokuNaibuID
                    If kashiHojoNaibuID = -1 Then
                        newMeisaiRow.NKashiHojoNaibuID = DBNull.Value
                    Else
                        newMeisaiRow.KashiHojoNaibuID = kashiHojoNaibuID
                    End If

                    ' The credit department uses the same -1 to DBNull conversion as the debit
                    ' side.
                    If kashiBumonNaibuID = -1 Then
                        newMeisaiRow.NKashiBumonNaibuID = DBNull.Value
                    Else
                        newMeisaiRow.KashiBumonNaibuID = kashiBumonNaibuID
                    End If

                    newMeisaiRow.KashiInputKbn = viewRow.KashiInputKbn
                    newMeisaiRow.KashiZeiritsuKbn = viewRow.KashiZeiritsuKbn
                    newMeisaiRow.KashiKazeiKbn = viewRow.KashiKazeiKbn

                    ' 貸方請求区分の存在チェック
                    If viewRow.IsKashiSeikyuKbnNull = False AndAlso seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = viewRow.KashiSeikyuKbn) Is Nothing Then
                        ' マスターの請求区分に存在しない場合は削除したマスター情報以外の請求区分と名称を登録する
                        ' 他の請求区分もマスターの請求区分に存在しない場合、１つの仕訳に１回だけ上記の処理が呼ばれる
                        isSeikyuKbnMstError = True
                        newMeisaiRow.KashiSeikyuKbn = "1"
                    Else
                        newMeisaiRow.KashiSeikyuKbn = viewRow.KashiSeikyuKbn
                    End If

                    newMeisaiRow.NKingaku = viewRow.NKingaku
                    newMeisaiRow.NShohizeiKingaku = viewRow.NShohizeiKingaku
                    newMeisaiRow.NTekiyo = viewRow.NTekiyo

                    ' 請求区分の存在チェックで一部でも引っかかったら特例名称を削除する
                    If isSeikyuKbnMstError Then
                        newMeisaiRow.NTokureiName = String.Empty
                    Else
                        newMeisaiRow.NTokureiName = viewRow.NTokureiName
                    End If

                    newMeisaiRow.NIsZeigakuOverWrite = viewRow.NIsZeigakuOverWrite
                    newMeisaiRow.NIsZeigakuDenpyoOmit = viewRow.NIsZeigakuDenpyoOmit
                    newMeisaiRow.NInvoiceNumber = viewRow.NInvoiceNumber
                    shiwakeJishoMeisaiData.M_ZaiShiwakeJishoMeisai.AddM_ZaiShiwakeJishoMeisaiRow(newMeisaiRow)
                End If

                ' The reset makes each line start as dropped; the debit sub-account check relies
                ' on this when a code is not found.
                isInOmit = False
            Next
            ' The loaded header table is replaced by the rebuilt one, and the new details go into
            ' EntryShiwakeJishoMeisaiData.
            tekiyoInfoResultData.ShiwakeJishoData = shiwakeJishoData
            tekiyoInfoResultData.EntryShiwakeJishoMeisaiData = shiwakeJishoMeisaiData

        End If

        ' The source journal lines, source sub-accounts and department lookup are only inputs, so
        ' they are cleared before the object is passed to UppdateData.
        tekiyoInfoResultData.ShiwakeJishoMeisaiData = Nothing
        tekiyoInfoResultData.InyomotoHojoKamokuData = Nothing
        tekiyoInfoResultData.BumonInfoData = Nothing
        tekiyoInfoResultDac.UppdateData(userContext, tekiyoInfoResultData)

    End Sub

    ''' <summary>
    ''' Returns the DataSet from the DAC's check unchanged, using the same source ID and category
    ''' flags that InyoTekiyoInfo takes.
    ''' </summary>
    Public Function InyoDataZeiritsuCheck(ByVal userContext As UserContextData, _
        ByVal inyomotoKomonsakiNaibuID As Integer, ByVal rensoKbn As Boolean, _
        ByVal keyKbn As Boolean, ByVal codeKbn As Boolean, ByVal jishoKbn As Boolean, ByVal hojoKbn As Boolean) As DataSet

        Dim dac As New Sp.DataAccess.ZaiSpTekiyoInyoInfoDac
        Return dac.InyoDataZeiritsuCheck(userContext, inyomotoKomonsakiNaibuID, rensoKbn, keyKbn, codeKbn, jishoKbn, hojoKbn)
    End Function
End Class
