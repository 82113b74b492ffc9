' Resolves the counter-side account, sub-account and department for each imported receipt row and
' writes them onto the journal input row; it also flags duplicates, merges mapped summary text and
' parses dates for the import form. SetAiteKamoku drives the resolution. For accounting-book rows
' it may first take the account ID the book carries. It then tries the mapping rules that belong
' to the own-side rule, testing text with IsAiteMapingHit and amounts with JudgeKingakuConditions.
' After that it falls back to a name match, then to the first rule with a receipt category, and
' finally to the category conversion in SetYosoToKamoku. Every path that finds an account writes
' it through SetKamokuData, SetHojoData or SetBumonData on the side opposite isJiKarikata, so that
' flag decides debit versus credit throughout.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.FormDesign
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw2

Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase

#Region "■変数定義■"

#End Region

#Region "■金融機関と相手科目をマッピングして科目をセット■"

    ''' <summary>
    '''     金融機関と相手科目をマッピングして科目をセット
    '''     ※相手科目のセットに失敗(データなし等)した場合はfalseを返す ※
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="aiteYosoRow"></param>
    ''' <param name="isJiKarikata"></param>
    ''' <param name="isSeizoConv"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetYosoToKamoku(ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, _
                                     aiteYosoRow As ZaiFintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceiptRow, _
                                     isJiKarikata As Boolean?, _
                                     isSeizoConv As Boolean) As Boolean

        ' Stays empty when kamokuTaikeiID is outside 0 to 4, and the master search below then
        ' looks for an empty category.
        Dim yoso As String = ""
        Dim aiteKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' Picks the category column for the current account system. When that system's column is
        ' null, the receipt's own ReceiptYoso is used unchanged; for example, system 1 with
        ' YosoKbnKojin null yields ReceiptYoso.
        Select Case kamokuTaikeiID
            Case 0
                ''法人
                yoso = If(aiteYosoRow.IsYosoKbnHojinNull, _
                           aiteYosoRow.ReceiptYoso, _
                           aiteYosoRow.YosoKbnHojin)

            Case 1
                ''個人
                yoso = If(aiteYosoRow.IsYosoKbnKojinNull, _
                           aiteYosoRow.ReceiptYoso, _
                           aiteYosoRow.YosoKbnKojin)

            Case 2
                ''法非
                yoso = If(aiteYosoRow.IsYosoKbnHojinIgyoNull, _
                           aiteYosoRow.ReceiptYoso, _
                           aiteYosoRow.YosoKbnHojinIgyo)

            Case 3
                ''個非
                yoso = If(aiteYosoRow.IsYosoKbnKojinIgyoNull, _
                           aiteYosoRow.ReceiptYoso, _
                           aiteYosoRow.YosoKbnKojinIgyo)

            Case 4
                ''建設
                yoso = If(aiteYosoRow.IsYosoKbnHojinKensetsuNull, _
                           aiteYosoRow.ReceiptYoso, _
                           aiteYosoRow.YosoKbnHojinKensetsu)
        End Select

        ' The manufacturing conversion applies only to systems 0, 1 and 4. The converted row is
        ' keyed by office ID and the category chosen above. If there is no such row, or the
        ' system's column is null, the category is kept as it is.
        If (isSeizoConv AndAlso (kamokuTaikeiID <> 2 AndAlso kamokuTaikeiID <> 3)) Then

            Dim Rev As ZaiFintechHankanSeizoConvertData.M_ZaiFintechHankanSeizoConvertRow = receiptImportData.FintechHankanSeizoConvertData.M_ZaiFintechHankanSeizoConvert.FindByJimushoIDYosoKbnHankan(Me.UserContext.JimushoID, yoso)

            If (Rev IsNot Nothing) Then
                Select Case kamokuTaikeiID
                    Case 0
                        ''法人
                        If Not Rev.IsYosoKbnSeizoHojinNull Then
                            yoso = Rev.YosoKbnSeizoHojin
                        End If

                    Case 1
                        ''個人
                        If Not Rev.IsYosoKbnSeizoKojinNull Then
                            yoso = Rev.YosoKbnSeizoKojin
                        End If

                    Case 4
                        ''建設
                        If Not Rev.IsYosoKbnSeizoKensetsuNull Then
                            yoso = Rev.YosoKbnSeizoKensetsu
                        End If
                End Select
            End If
        End If

        ' Finds master accounts whose YosoKbn equals the category. This searches
        ' Me.KanjoKamokuData, not the input control's table used by GetKanjoKamokuRow, and only
        ' the first match is used.
        aiteKamoku = CType(Me.KanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("YosoKbn='{0}'", yoso)), 
                            ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        ' The array count converts to Boolean, so any nonzero count is True and zero falls through
        ' to False.
        If aiteKamoku.Count Then

            ' An account whose ShiyoKbn is not "1" is rejected, so the caller gets False even
            ' though a matching account exists.
            If aiteKamoku(0).ShiyoKbn = "1" Then

                ' The account goes on the counter side, opposite the own side given by
                ' isJiKarikata.
                Call SetKamokuData(Not CType(isJiKarikata, Boolean), aiteKamoku(0), row)

                Return True
            End If
        End If

        Return False
    End Function

#End Region

#Region "■相手マッピングマッチチェック■"

    ''' <summary>
    ''' 相手マッピングマッチチェック
    ''' </summary>
    ''' <param name="targetText">対象テキスト</param>
    ''' <param name="mapText">マップテキスト</param>
    ''' <param name="mapConditions">マップ条件</param>
    ''' <returns></returns>
    Private Function IsAiteMapingHit(targetText As String, mapText As String, mapConditions As String) As Boolean


        ' Starts False, so a multi-value pattern with a condition code outside 1 to 4 returns
        ' False.
        Dim result As Boolean = False
        ' The broken bar U+00A6 separates alternative patterns. Each piece is tested as a plain
        ' substring, so codes 2 and 3 do not apply prefix or suffix rules here.
        If mapText.Contains(ChrW(166)) Then        '¦
            Dim indx As Integer = 0
            Dim strs() As String = mapText.Split(ChrW(166))
            '「¦」が含まれる時
            For Each str As String In strs
                ' Counts the pieces found in the text. An empty piece, such as one produced by a
                ' trailing bar, always counts, because Contains of an empty string is True.
                If targetText.Contains(str) Then
                    indx += 1
                End If
            Next
            ' Codes 1 to 3 need at least one piece present and code 4 needs every piece present.
            ' For example, pattern "A¦B" against "xAy" gives indx 1, so codes 1 to 3 hit and code
            ' 4 misses.
            Select Case mapConditions
                Case "1", "2", "3"
                    result = (indx <> 0)
                Case "4"
                    result = (strs.Length = indx)
            End Select

        Else
            ' For a single pattern, 1 is contains, 2 is starts with, 3 is ends with and 4 is exact
            ' match.
            Select Case mapConditions
                Case "1"
                    '「含む」
                    result = targetText.Contains(mapText)

                Case "2"
                    '「で始まる」
                    result = targetText.StartsWith(mapText, StringComparison.Ordinal)

                Case "3"
                    '「で終わる」
                    result = targetText.EndsWith(mapText, StringComparison.Ordinal)

                Case "4"
                    '完全一致
                    result = MidB(targetText, 1, 120).Equals(mapText)
                    If (result = False) Then
                        '半角スペースに変換で一致検索
                        Dim remake_text As String = RemakeContentsText(targetText, Space(1), 120)
                        result = remake_text.Equals(mapText)
                    End If

                ' Any other code, including an empty one, passes. A rule with no condition set for
                ' a field therefore places no restriction on that field, unlike the multi-value
                ' branch above.
                Case Else
                    result = True
            End Select
        End If
        Return result
    End Function
#End Region

#Region "■相手科目のセット■"

    ''' <summary>
    ''' 相手科目のセット
    ''' </summary>
    ''' <param name="row">YourAccountDataListの行</param>
    ''' <param name="isJiKarikata">自社科目が借方かどうか(自社科目選択を行う合はNothing)</param>
    ''' <param name="payment"></param>
    ''' <param name="aiteKamokuID"></param>
    ''' <param name="aiteHojoID"></param>
    ''' <param name="aiteBumonID"></param>
    ''' <param name="aiteKamokuName"></param>
    ''' <param name="aiteHojoName"></param>
    ''' <param name="aiteContents"></param>
    ''' <remarks></remarks>
    Private Function SetAiteKamoku(row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                   isJiKamokuSelect As Boolean,
                                   isJiKarikata As Boolean?,
                                   payment As String,
                                   accBook_aiteKamokuID As Integer,
                                   accBook_aiteHojoID As Integer,
                                   accBook_aiteBumonID As Integer,
                                   accBook_aiteKamokuName As String,
                                   accBook_aiteHojoName As String,
                                   aiteContents As String,
                                   isSeizoConv As Boolean,
                                   ByRef accBook_SetType As Integer,
                                   jiMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow,
                                   ByRef aiteMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow,
                                   ByRef aiteKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                                   ByRef aiteHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow,
                                   ByRef aiteBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow,
                                   ByRef aiteYosoRow As ZaiFintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceiptRow) As Boolean

        ' Reports only whether SetAiteMatchingAccountingBook found the account from an ID.
        ' Accounts set from mapping rules or by the category fallback leave this False.
        Dim result As Boolean = False

        ' The direct ID path runs only for accounting-book rows with a positive counter ID,
        ' NameMatchKbn "0" and a known own side. With NameMatchKbn "1" the same call is made
        ' later, only after the mapping rules fail.
        If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value _
            AndAlso accBook_aiteKamokuID > 0 _
            AndAlso Me.FintechInfoData.M_ZaiFintechInfo(0).NameMatchKbn = "0" _
            AndAlso isJiKarikata.HasValue Then

            result = SetAiteMatchingAccountingBook(accBook_aiteKamokuID _
                                                    , accBook_aiteHojoID _
                                                    , -1 _
                                                    , isJiKarikata.Value _
                                                    , row _
                                                    , aiteKamokuRow _
                                                    , aiteHojoRow _
                                                    , aiteBumonRow)
        End If

        '科目が特定できていない場合
        If aiteKamokuRow Is Nothing AndAlso isJiKarikata.HasValue Then

            ' Holds the result for the rule being tested. After the loop it tells whether any rule
            ' passed every check.
            Dim chk As Boolean
            ' The rule whose account will be applied, set either by a full match or by the
            ' category fallback rule.
            Dim hitMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Nothing

            '相手マッピングのチェック
            If jiMap IsNot Nothing Then

                chk = False

                ' The own rule's counter rules are tried by priority, its default row last, and the
                ' first one that passes every check wins, so a broader rule placed earlier hides
                ' later, narrower ones. If no rules exist, chk stays False and the fallbacks below run.
                For Each m As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In _
                    (From q In receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping _
                     Where IsAiteRuleOf(q, jiMap) _
                     Order By q.AiteRenban = 0, q.PreferenceOrder)

                    ' Reset for each rule so that a pass from the previous rule cannot carry over.
                    chk = False

                    ' For non-book rows, a rule tied to a different receipt category is skipped.
                    ' For example, a rule with category "X" is skipped for a row with category
                    ' "Y". Rules with no category, and rows without category data, are not
                    ' filtered here.
                    If row.DataClass <> ZaiFwConst.SharedImport.DataClass.AccountingBook.Value AndAlso
                       (Not m.ReceiptYoso = String.Empty) AndAlso
                       (Not aiteYosoRow Is Nothing) AndAlso
                       (Not m.ReceiptYoso = aiteYosoRow.ReceiptYoso) Then
                        Continue For
                    End If

                    '相手科目名称
                    If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                        '相手科目名称
                        chk = IsAiteMapingHit(accBook_aiteKamokuName, m.AiteKamokuName, m.AiteKamokuNameConditions)
                        ' Book rows must pass both the counter account name and the sub-account
                        ' name patterns before the summary text is tested.
                        If Not chk Then
                            Continue For
                        End If
                        '相手補助科目名称
                        chk = IsAiteMapingHit(accBook_aiteHojoName, m.AiteHojoName, m.AiteHojoNameConditions)
                        If Not chk Then
                            Continue For
                        End If
                    End If
                    '摘要
                    chk = IsAiteMapingHit(aiteContents, m.Contents, m.ContentsConditions)
                    ' Every row type must pass the summary pattern.
                    If Not chk Then
                        Continue For
                    End If

                    If chk Then
                        ' The amount check replaces chk. An unknown amount code leaves it True, so
                        ' such a rule passes on text alone.
                        chk = JudgeKingakuConditions(row.Kingaku,
                                                      m.KingakuConditions, chk)
                    End If

                    If chk Then
                        ' The winning rule goes back to the caller through aiteMap, and its
                        ' AiteRenban is stored on the row. accBook_SetType is reset to 0.
                        aiteMap = m
                        hitMap = m
                        row.MappingAiteRenban = m.AiteRenban
                        accBook_SetType = 0
                        Exit For
                    End If
                Next

                ' No rule matched. Book rows with NameMatchKbn "1" now try the account ID carried
                ' by the book.
                If chk = False Then

                    If row.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value _
                        AndAlso accBook_aiteKamokuID > 0 _
                        AndAlso Me.FintechInfoData.M_ZaiFintechInfo(0).NameMatchKbn = "1" Then

                        result = SetAiteMatchingAccountingBook(accBook_aiteKamokuID _
                                                                , accBook_aiteHojoID _
                                                                , -1 _
                                                                , isJiKarikata.Value _
                                                                , row _
                                                                , aiteKamokuRow _
                                                                , aiteHojoRow _
                                                                , aiteBumonRow)
                    End If

                    ' Still unresolved, either because this is not a book row, the name-match mode
                    ' did not apply, or the ID was not in the master.
                    If aiteKamokuRow Is Nothing Then
                        Dim hitMapTmp As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow

                        ' Fallback when no rule matched on text or amount: the first rule for this
                        ' own account with an account ID and a receipt category, in table order
                        ' rather than by priority. Its account is applied below even though its
                        ' conditions did not match.
                        hitMapTmp = (From m In receiptImportData.FintechMappingReceiptData.M_ZaiSharedImportMapping
                                     Where IsAiteRuleOf(m, jiMap) AndAlso
                                           m.KamokuNaibuID <> 0 AndAlso
                                           Not m.ReceiptYoso = String.Empty).FirstOrDefault

                        If hitMapTmp IsNot Nothing _
                            AndAlso hitMapTmp.KamokuNaibuID <> 0 Then

                            ' The fallback rule is returned through aiteMap and applied below.
                            ' Unlike a full match, it does not update the row's MappingAiteRenban.
                            aiteMap = hitMapTmp
                            hitMap = hitMapTmp
                            accBook_SetType = 0
                        End If

                    End If

                End If
            End If

            '科目が特定できていない場合
            ' (isJiKamokuSelect:自社科目の選択指示=True,Fintech科目があった場合)
            Dim isZeroNoHit As Boolean = If(isJiKamokuSelect OrElse
                                             row.DataClass <> ZaiFwConst.SharedImport.DataClass.AccountingBook.Value OrElse
                                             (row.KariKamokuNaibuID <> -999 AndAlso row.KashiKamokuNaibuID <> -999),
                                             False, True)

            ' isZeroNoHit, computed above, is True only for a book row with no own-account
            ' selection where either side's ID is -999. In that case the category fallback in the
            ' ElseIf is skipped. A found rule instead writes its account, sub-account and
            ' department on the counter side.
            If Not hitMap Is Nothing Then

                '科目が特定できていない場合、マップ情報で科目を設定
                aiteKamokuRow = GetKanjoKamokuRow(hitMap.KamokuNaibuID)
                ' If the rule's account ID is missing from the master, nothing is written and
                ' aiteKamokuRow stays Nothing.
                If aiteKamokuRow IsNot Nothing Then
                    Call SetKamokuData(Not CType(isJiKarikata, Boolean), aiteKamokuRow, row)
                    ' The sub-account is looked up only when the account uses sub-accounts. If the
                    ' lookup returns no row, the row's sub-account fields keep their earlier
                    ' values.
                    If aiteKamokuRow.HojoShiyoKbn Then
                        aiteHojoRow = GetHojoKamokuRow(hitMap.KamokuNaibuID, hitMap.HojoNaibuID)
                        Call SetHojoData(Not CType(isJiKarikata, Boolean), aiteHojoRow, row)
                    End If

                    If aiteKamokuRow IsNot Nothing Then
                        ' Records the category of the account that was actually applied.
                        row.MappingYoso = aiteKamokuRow.YosoKbn
                    End If
                End If

                If aiteKamokuRow IsNot Nothing Then
                    ' The department is set when department management is on and the account uses
                    ' departments, or when project management is on and the account uses projects.
                    ' Both cases take BumonNaibuID from the rule.
                    If (Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso aiteKamokuRow.BumonShiyoKbn) OrElse
                       (Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso aiteKamokuRow.ProjectShiyoKbn) Then
                        aiteBumonRow = GetBumonRow(hitMap.BumonNaibuID)
                        Call SetBumonData(Not CType(isJiKarikata, Boolean), aiteBumonRow, row)
                    End If
                End If

            ElseIf aiteKamokuRow Is Nothing AndAlso
                   Not aiteYosoRow Is Nothing AndAlso
                   isZeroNoHit = False Then

                'マッピングが１件もない場合、金融機関管理の科目で設定
                Call SetYosoToKamoku(row, aiteYosoRow, isJiKarikata, isSeizoConv)
            End If
        End If

        ' The Boolean from SetYosoToKamoku is discarded. Callers see rule and category results
        ' through aiteMap, aiteKamokuRow and the row fields, not through this value.
        Return result
    End Function
#End Region

#Region "■自社・相手科目と一致した科目・補助科目の設定■"


    ''' <summary>
    ''' 自社・相手科目と一致した科目を設定
    ''' </summary>
    ''' <param name="aiteKamokuID">aiteKamokuID / 出納帳の相手科目NaibuID</param>
    ''' <param name="aiteHojoID"></param>
    ''' <param name="aiteBumonID">(未使用)</param>
    ''' <param name="isJiKarikata"></param>
    ''' <param name="row"></param>
    ''' <param name="aiteKamokuRow"></param>
    ''' <param name="aiteHojoRow"></param>
    ''' <param name="aiteBumonRow"></param>
    ''' <returns></returns>
    ''' <remarks>出納帳・一致した科目を利用した場合</remarks>
    Private Function SetAiteMatchingAccountingBook(aiteKamokuID As Integer,
                                                   aiteHojoID As Integer,
                                                   aiteBumonID As Integer,
                                                   isJiKarikata As Boolean,
                                                   row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                                   ByRef aiteKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                                                   ByRef aiteHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow,
                                                   ByRef aiteBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow) As Boolean
        ' True only when the account ID exists in the input control's account master.
        Dim result As Boolean = False

        ' aiteKamokuRow is overwritten even when the lookup fails, so any value the caller passed
        ' in becomes Nothing.
        aiteKamokuRow = GetKanjoKamokuRow(aiteKamokuID)
        If aiteKamokuRow IsNot Nothing Then
            Call SetKamokuData(Not isJiKarikata, aiteKamokuRow, row)
            result = True

            If aiteKamokuRow IsNot Nothing Then
                ' MappingYoso records the category of the account taken from the book.
                row.MappingYoso = aiteKamokuRow.YosoKbn
            End If

            ' The sub-account is keyed by the found account's ID plus aiteHojoID. An ID with no
            ' row leaves the row's sub-account fields unchanged.
            If aiteKamokuRow.HojoShiyoKbn Then
                aiteHojoRow = GetHojoKamokuRow(aiteKamokuRow.KamokuNaibuID, aiteHojoID)
                Call SetHojoData(Not isJiKarikata, aiteHojoRow, row)
            End If
        End If
        Return result

    End Function

#End Region

#Region "■データリストの操作可否を設定■"

    ''' <summary>
    ''' データリストの操作可否を設定
    ''' </summary>
    ''' <param name="index">行インデックス</param>
    ''' <remarks></remarks>
    Private Sub SetDataListEnable(index As Integer)

        ' -1 means there is no view row, so nothing is queued.
        If Not index = -1 Then
            ' BeginInvoke posts the update to the form's UI thread and returns at once, so the row
            ' change takes effect after the current handler finishes.
            Me.BeginInvoke(New Action(
                Sub()
                    Dim isEnabled As Boolean = True
                    uclShiwakeInput.SetMRowValue(index, False, isEnabled)
                End Sub)
                           )
        End If
    End Sub

#End Region

#Region "■重複データの警告処理■"

    ''' <summary>
    ''' 重複データの警告処理
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="isShow">警告表示する場合fasle。再計算対象(再計算時に警告表示必要)の場合true</param>
    ''' <remarks></remarks>
    Private Sub SetDuplicate(row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, isShow As Boolean)

        ' Set only when IsNeedDuplicateCheck flips, since that is the only case where the view row
        ' needs refreshing.
        Dim isChangeData As Boolean = False

        ' A row is a duplicate when it has a date and some existing slip's FintechKey equals the
        ' key built from PostData. The key uses the account, date, debit account, credit account,
        ' amount and summary parts. Two rows that give the same key are therefore both marked. A
        ' row with no date (Nothing) is never marked.
        If Not row.DenpyoDate = Nothing AndAlso
            Not Me.shiwakeDenpyoData.V_ZaiShiwakeDenpyo.
                                     FirstOrDefault(Function(q) q.FintechKey = row.PostData.ToString(
                                                                                    ZaiFtBusinessLogicData.AccKey,
                                                                                    ZaiFtBusinessLogicData.DateKey,
                                                                                    ZaiFtBusinessLogicData.KariKamokuKey,
                                                                                    ZaiFtBusinessLogicData.KashiKamokuKey,
                                                                                    ZaiFtBusinessLogicData.KingakuKey,
                                                                                    ZaiFtBusinessLogicData.TekiyoKey
                                                                                    )) Is Nothing Then

            ' "D" marks the row as a duplicate for later checks.
            row.DuplicateCheckData = "D"
            If Not row.IsNeedDuplicateCheck Then
                isChangeData = True
            End If
            row.IsNeedDuplicateCheck = True
        Else
            ' Not a duplicate, so any earlier mark is cleared.
            row.SetDuplicateCheckDataNull()
            If row.IsNeedDuplicateCheck Then
                isChangeData = True
            End If
            row.IsNeedDuplicateCheck = False
        End If

        If isChangeData Then
            ' The view is refreshed only when the flag changed and isShow is True. The call is
            ' made directly rather than through BeginInvoke as in SetDataListEnable.
            If isShow Then
                Dim index As Integer = uclShiwakeInput.GetShiwakeViewIndex(row)
                uclShiwakeInput.SetMRowValue(index, False, False)
            End If
        End If
    End Sub

#End Region

#Region "■金額の条件を吟味する■"

    ''' <summary>
    '''     金額の条件を吟味する
    ''' </summary>
    ''' <param name="kingaku"></param>
    ''' <param name="kingakuConditions"></param>
    ''' <param name="isHit"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JudgeKingakuConditions(kingaku As Decimal, kingakuConditions As Integer, isHit As Boolean) As Boolean

        ' Codes 1 to 14 are fixed thresholds. Any other code, including 0, returns isHit
        ' unchanged, so a caller that passes True gets a pass. Boundaries matter: 5000 passes code
        ' 1 and fails 2, and 10000 passes codes 4 and 5 but fails 3 and 6. A negative amount
        ' passes every below-threshold code.
        Select Case kingakuConditions
            Case 1 '5000以下　
                ''5000以下　
                isHit = (kingaku <= 5000)
            Case 2
                ''5000より上　
                isHit = (kingaku > 5000)
            Case 3
                ''10000未満　
                isHit = (kingaku < 10000)
            Case 4
                ''10000以上　
                isHit = (kingaku >= 10000)
            Case 5
                ''10000以下　
                isHit = (kingaku <= 10000)
            Case 6
                ''10001以上　
                isHit = (kingaku > 10000)
            Case 7
                ''30000未満　
                isHit = (kingaku < 30000)
            Case 8
                ''30000以上　
                isHit = (kingaku >= 30000)
            Case 9
                ''100000未満　
                isHit = (kingaku < 100000)
            Case 10
                ''100000以上　
                isHit = (kingaku >= 100000)
            Case 11
                ''200000未満　
                isHit = (kingaku < 200000)
            Case 12
                ''200000以上　
                isHit = (kingaku >= 200000)
            Case 13
                ''300000未満　
                isHit = (kingaku < 300000)
            Case 14
                ''300000以上　
                isHit = (kingaku >= 300000)
        End Select
        Return isHit
    End Function

#End Region

#Region "■科目データを行にセット■"

    ''' <summary>
    ''' 科目データを行にセット
    ''' </summary>
    ''' <param name="isKarikata">借方かフラグ</param>
    ''' <param name="kamokuRow">科目データ行</param>
    ''' <param name="row">データリストへのセット行</param>
    ''' <remarks></remarks>
    Private Sub SetKamokuData(isKarikata As Boolean, kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)

        ' Writes the account ID, the code as text, the display name and four usage flags to one
        ' side only. The other side is untouched, and the sub-account and department fields on
        ' this side keep their earlier values.
        If isKarikata Then
            row.KariKamokuNaibuID = kamokuRow.KamokuNaibuID
            row.KariKamokuCode = kamokuRow.KamokuCode.ToString()
            row.KariKamokuName = kamokuRow.HyojiName
            row.KariHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            row.KariSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
            row.KariBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            row.KariProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        Else
            row.KashiKamokuNaibuID = kamokuRow.KamokuNaibuID
            row.KashiKamokuCode = kamokuRow.KamokuCode.ToString()
            row.KashiKamokuName = kamokuRow.HyojiName
            row.KashiHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            row.KashiSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
            row.KashiBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            row.KashiProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        End If

    End Sub
#End Region

#Region "■科目データを取得■"

    ''' <summary>
    ''' 科目データを取得
    ''' </summary>
    ''' <param name="kamokuNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuRow(kamokuNaibuID As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Linear search of the input control's account table. Returns Nothing when the ID is
        ' absent.
        Return Me.uclShiwakeInput.KamokuData.M_ZaiKanjoKamoku.FirstOrDefault(Function(k) k.KamokuNaibuID = kamokuNaibuID)
    End Function
#End Region

#Region "■補助科目データを取得■"
    ''' <summary>
    ''' 補助科目データを取得
    ''' </summary>
    ''' <param name="kamokuNaibuID"></param>
    ''' <param name="hojoNaibuID"></param>
    ''' <remarks></remarks>
    Private Function GetHojoKamokuRow(kamokuNaibuID As Integer, hojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Keyed lookup by office ID, the client's NaibuID, account ID and sub-account ID. Returns
        ' Nothing when there is no such row.
        Return Me.uclShiwakeInput.HojoData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(
                                                                                    Me.UserContext.JimushoID,
                                                                                    Me.UserContext.Komonsaki.NaibuID,
                                                                                    kamokuNaibuID,
                                                                                    hojoNaibuID)
    End Function
#End Region

#Region "■部門データを取得■"
    ''' <summary>
    ''' 部門データを取得
    ''' </summary>
    ''' <param name="bumonNaibuID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBumonRow(bumonNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        ' Keyed lookup by office ID, the client's NaibuID and department ID. Returns Nothing when
        ' there is no such row.
        Return Me.uclShiwakeInput.BumonData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(
                                                                                    Me.UserContext.JimushoID,
                                                                                    Me.UserContext.Komonsaki.NaibuID,
                                                                                    bumonNaibuID)
    End Function
#End Region

#Region "■補助科目データを行にセット■"

    ''' <summary>
    ''' 補助科目データを行にセット
    ''' </summary>
    ''' <param name="isKarikata">借方かフラグ</param>
    ''' <param name="hojoRow">補助科目データ行</param>
    ''' <param name="row">データリストへのセット行</param>
    ''' <remarks></remarks>
    Private Sub SetHojoData(isKarikata As Boolean, hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Nothing is ignored, so a missing sub-account leaves the row's previous sub-account
        ' values in place.
        If hojoRow IsNot Nothing Then
            If isKarikata Then
                row.KariHojoNaibuID = hojoRow.HojoNaibuID
                row.KariHojoCode = hojoRow.HojoCode
                row.KariHojoName = hojoRow.HyojiName
            Else
                row.KashiHojoNaibuID = hojoRow.HojoNaibuID
                row.KashiHojoCode = hojoRow.HojoCode
                row.KashiHojoName = hojoRow.HyojiName
            End If
        End If
    End Sub

#End Region

#Region "■部門データを行にセット■"

    ''' <summary>
    ''' 部門データを行にセット
    ''' </summary>
    ''' <param name="isKarikata"></param>
    ''' <param name="bumonRow"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Sub SetBumonData(isKarikata As Boolean,
                             bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow,
                             ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Only the ID and code are written. Nothing is ignored, as in SetHojoData.
        If bumonRow IsNot Nothing Then
            If isKarikata Then
                row.KariBumonNaibuID = bumonRow.BumonNaibuID
                row.KariBumonCode = bumonRow.BumonCode
            Else
                row.KashiBumonNaibuID = bumonRow.BumonNaibuID
                row.KashiBumonCode = bumonRow.BumonCode
            End If
        End If
    End Sub

#End Region

#Region "■相手マッピングの摘要をセット■"

    ''' <summary>
    ''' 相手マッピングの摘要をセット
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="aiteMap"></param>
    ''' <remarks></remarks>
    Private Sub SetAiteMapTekiyo(ByRef row As Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, aiteMap As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow)

        ' Condition 1 replaces the summary, 2 puts the rule text before it and 3 puts it after,
        ' each joined by one space. Any other value leaves the summary unchanged. For example,
        ' rule text "Fee" and row "ABC" under condition 2 give "Fee ABC".
        If aiteMap.TekiyoConditions = "1" Then
            row.Tekiyo = aiteMap.Tekiyo

        ElseIf aiteMap.TekiyoConditions = "2" Then
            row.Tekiyo = aiteMap.Tekiyo & Space(1) & row.Tekiyo

        ElseIf aiteMap.TekiyoConditions = "3" Then
            row.Tekiyo = row.Tekiyo & Space(1) & aiteMap.Tekiyo

        End If

    End Sub

#End Region

#Region "■日付変換処理■"
    Private Function GetDate(value As String) As Date

        ' 日付型に変換
        Dim test As Date
        ' Accepts exactly four-digit year, two-digit month and two-digit day with no separators,
        ' using the current culture. A value with dashes or any other form fails.
        If Date.TryParseExact(value, "yyyyMMdd", Nothing, System.Globalization.DateTimeStyles.None, test) Then
            Return test
        End If

        ' Nothing for Date is the minimum date value, which callers can test with = Nothing, as
        ' SetDuplicate does for DenpyoDate.
        Return Nothing

    End Function
#End Region

End Class
