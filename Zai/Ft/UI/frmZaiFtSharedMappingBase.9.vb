' Drives a mapping grid (dgdMapping) whose rows tie an account, sub-account and department or
' project to import conditions. SetFunction relabels the function-key bar from the active cell key
' and focused control. The Get* helpers query the tables held by the guide controls and
' zeiritsuListData. SetKamoku writes an account into a grid row and its backing mapping row, then
' re-resolves the sub-account and department cells against that account. Department lookups pass
' through BumonFillter, so the same department code can resolve or not depending on the account
' and on BasicInfoRow's management flags.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData

Partial Public Class frmZaiFtSharedMappingBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "プロパティ"

#End Region

#Region "主処理"

    ''' <summary>
    ''' セルKeyの入力に応じたファンクションキーの切り替えを行う
    ''' </summary>
    ''' <param name="cellKey">セルKey</param>
    Private Sub SetFunction(Optional ByVal cellKey As String = "")

        ' An empty key is replaced by the grid's active cell key only when ActiveMRowIndex is -1;
        ' in any other case an empty key reaches Case Else and clears F4, SF2, SF3 and F11.
        If cellKey = "" AndAlso dgdMapping.ActiveMRowIndex = -1 Then
            cellKey = dgdMapping.ActiveCellKey
        End If
        ' Every branch assigns all four of F4, SF2, SF3 and F11, so no label left over from the
        ' previously active cell survives the switch.
        Select Case cellKey
            ' These condition and selection cells get only the guide key; SF2 and SF3 stay blank
            ' because no guide-visibility check is made for them here.
            Case "InputKbn_Input" _
            , "ZeiritsuKbn_Input" _
            , "SeikyuKbn_Input" _
            , "ContentsConditions" _
            , "KingakuConditions" _
            , "TradeNameConditions" _
            , "TekiyoConditions" _
            , "TokureiName", "AiteTokureiName", "ReceiptYoso" _
            , "ContentsConditions2", "KingakuConditions2" _
            , "AiteKamokuNameConditions", "AiteHojoNameConditions" _
            , "ContentsConditions3", "KingakuConditions3"

                uclBaseFunction.F4KeyText = "ガイド" & vbCrLf & "表示"
                uclBaseFunction.SF2KeyText = ""
                uclBaseFunction.SF3KeyText = ""
                uclBaseFunction.F11KeyText = ""

            ' For code cells backed by a guide control, the forward and back browsing labels on
            ' SF2 and SF3 appear only while that particular guide is open (IsShowGuide).
            Case "KamokuCode"

                uclBaseFunction.F4KeyText = "ガイド" & vbCrLf & "表示"
                If guiKamokuGuide.IsShowGuide Then
                    uclBaseFunction.SF2KeyText = "案内前進"
                    uclBaseFunction.SF3KeyText = "案内後退"
                Else
                    uclBaseFunction.SF2KeyText = ""
                    uclBaseFunction.SF3KeyText = ""
                End If
                uclBaseFunction.F11KeyText = ""

            Case "HojoCode"

                uclBaseFunction.F4KeyText = "ガイド" & vbCrLf & "表示"
                If guiHojoGuide.IsShowGuide Then
                    uclBaseFunction.SF2KeyText = "案内前進"
                    uclBaseFunction.SF3KeyText = "案内後退"
                Else
                    uclBaseFunction.SF2KeyText = ""
                    uclBaseFunction.SF3KeyText = ""
                End If
                uclBaseFunction.F11KeyText = ""

            Case "BumonCode"

                uclBaseFunction.F4KeyText = "ガイド" & vbCrLf & "表示"
                If guiBumonGuide.IsShowGuide Then
                    uclBaseFunction.SF2KeyText = "案内前進"
                    uclBaseFunction.SF3KeyText = "案内後退"
                Else
                    uclBaseFunction.SF2KeyText = ""
                    uclBaseFunction.SF3KeyText = ""
                End If
                uclBaseFunction.F11KeyText = ""


            Case "KazeiKbn_Input"
                uclBaseFunction.F4KeyText = "ガイド" & vbCrLf & "表示"
                If guiKazeiKbnGuide.IsShowGuide Then
                    uclBaseFunction.SF2KeyText = "案内前進"
                    uclBaseFunction.SF3KeyText = "案内後退"
                Else
                    uclBaseFunction.SF2KeyText = ""
                    uclBaseFunction.SF3KeyText = ""
                End If
                uclBaseFunction.F11KeyText = ""

            ' Free-text match cells offer F11 for inserting an OR condition instead of a guide, so
            ' F4 is cleared.
            Case "TradeName", "Contents", "Contents2", "Contents3" _
            , "AiteKamokuName", "AiteHojoName"

                uclBaseFunction.F4KeyText = ""
                uclBaseFunction.SF2KeyText = ""
                uclBaseFunction.SF3KeyText = ""
                uclBaseFunction.F11KeyText = "OR条件" & vbCrLf & "挿入"

            Case Else
                uclBaseFunction.F4KeyText = ""
                uclBaseFunction.SF2KeyText = ""
                uclBaseFunction.SF3KeyText = ""
                uclBaseFunction.F11KeyText = ""

        End Select

        ' F5 is labelled only when KamokuType is "0" and the grid itself holds focus; focus on any
        ' other control clears it.
        If KamokuType = "0" AndAlso Me.ActiveControl Is dgdMapping Then
            uclBaseFunction.F5KeyText = "相手科目設定"
        Else
            uclBaseFunction.F5KeyText = ""
        End If

        ' Row-editing keys follow grid focus. On row 0, insert and delete are blank, so only the
        ' add-row key is labelled there.
        If Me.ActiveControl Is dgdMapping Then

            uclBaseFunction.F6KeyText = "行追加"

            If dgdMapping.ActiveMRowIndex = 0 Then
                uclBaseFunction.F7KeyText = ""
                uclBaseFunction.F8KeyText = ""
            Else
                uclBaseFunction.F7KeyText = "行挿入"
                uclBaseFunction.F8KeyText = "行削除"
            End If
        Else
            uclBaseFunction.F6KeyText = ""
            uclBaseFunction.F7KeyText = ""
            uclBaseFunction.F8KeyText = ""
        End If

        ' With PassBookReceipt on row 0 this whole block is skipped, so SF9 keeps whatever text it
        ' already had. Otherwise the copy-row label shows only when the key is not "none",
        ' KamokuType is not "1" and the grid has focus.
        If Not (ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso dgdMapping.ActiveMRowIndex = 0) Then
            If cellKey = "none" _
                OrElse KamokuType = "1" _
                OrElse Me.ActiveControl IsNot dgdMapping Then

                uclBaseFunction.SF9KeyText = ""

            Else
                uclBaseFunction.SF9KeyText = "行複写"

            End If
        End If

    End Sub

    ''' <summary>
    ''' 引数で渡された科目コードから、勘定科目行を取得する
    ''' </summary>
    ''' <param name="kamokuCode">科目コード</param>
    ''' <returns>科目行データ</returns>
    Friend Function GetKamouRow(kamokuCode As String) As M_ZaiKanjoKamokuRow

        ' Looks up the account guide's table through DataTable.Select using the trimmed code and
        ' ShiyoKbn=1; the first match is returned, or Nothing when no row matches.
        Dim targetRows As M_ZaiKanjoKamokuRow() = guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode={0} AND ShiyoKbn=1", kamokuCode.Trim))
        If targetRows.Length = 0 Then
            Return Nothing
        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 引数で渡された科目内部コードから、勘定科目行を取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <returns>科目行データ</returns>
    Friend Function GetKamouRow(kamokuNaibuID As Integer) As M_ZaiKanjoKamokuRow

        ' Same lookup as the code overload, keyed on the internal ID; SetKamoku callers can then
        ' pass the result straight to GetBumonRow.
        Dim targetRows As M_ZaiKanjoKamokuRow() = guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID={0}  AND ShiyoKbn=1", kamokuNaibuID))
        If targetRows.Length = 0 Then
            Return Nothing
        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 補助行を返す
    ''' </summary>
    Friend Function GetHojoRow(kamokuNaibuID As Integer, hojoCode As String) As M_ZaiHojoKamokuRow

        ' In VB string comparison a Nothing string also equals String.Empty, so both return
        ' Nothing here before Trim would be reached.
        If hojoCode = String.Empty Then
            Return Nothing
        End If

        ' The filter pairs KamokuNaibuID with the quoted, trimmed sub-account code, so a code only
        ' matches under the given account.
        Dim targetRows As M_ZaiHojoKamokuRow() = guiHojoGuide.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoCode='{1}'", kamokuNaibuID, hojoCode.Trim))
        If targetRows.Length = 0 Then
            Return Nothing
        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 補助行を返す
    ''' </summary>
    Friend Function GetHojoRow(kamokuNaibuID As Integer, hojoNaibuID As Integer) As M_ZaiHojoKamokuRow

        ' Keyed on both internal IDs; SetKamoku uses this overload during initialisation to
        ' restore the HojoNaibuID already stored in the mapping row.
        Dim targetRows As M_ZaiHojoKamokuRow() = guiHojoGuide.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoNaibuID={1}", kamokuNaibuID, hojoNaibuID))
        If targetRows.Length = 0 Then
            Return Nothing
        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 部門データ行を取得する
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kamokuCode">科目コード</param>
    ''' <returns>部門行データ</returns>
    Friend Function GetBumonRow(bumonCode As String, kamokuCode As String) As M_CmmZaiKomonsakiBumonInfoRow

        ' Resolves the account by code first. When no in-use account matches, Nothing is passed
        ' on, and BumonFillter then allows every kind whose management flag is on.
        Return GetBumonRow(bumonCode, GetKamouRow(kamokuCode))
    End Function

    ''' <summary>
    ''' 部門データ行を取得する
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kamokuRow">科目行</param>
    ''' <returns>部門行データ</returns>
    Friend Function GetBumonRow(bumonCode As String, kamokuRow As M_ZaiKanjoKamokuRow) As M_CmmZaiKomonsakiBumonInfoRow

        ' Only level-0 department rows are considered, and only those whose KyotsuhiBumon is in
        ' the list built by BumonFillter for this account; the first match wins.
        Dim targetRows As M_CmmZaiKomonsakiBumonInfoRow() = guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}' and BumonLevel='0' and KyotsuhiBumon in({1})", bumonCode, BumonFillter(kamokuRow)))
        If targetRows.Length = 0 Then
            Return Nothing

        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 部門データ行を取得する
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuRow">科目行</param>
    ''' <returns>部門行データ</returns>
    Friend Function GetBumonRow(bumonNaibuID As Integer, kamokuRow As M_ZaiKanjoKamokuRow) As M_CmmZaiKomonsakiBumonInfoRow

        ' Internal-ID variant with the same level and KyotsuhiBumon restrictions; SetKamoku uses
        ' it when restoring a stored BumonNaibuID.
        Dim targetRows As M_CmmZaiKomonsakiBumonInfoRow() = guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID={0} and BumonLevel='0' and KyotsuhiBumon in({1})", bumonNaibuID, BumonFillter(kamokuRow)))
        If targetRows.Length = 0 Then
            Return Nothing

        End If
        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 部門ガイド用のフィルター文字列を返す
    ''' </summary>
    ''' <param name="kamokuRow">科目行</param>
    ''' <returns>フィルター文字列</returns>
    Private Function BumonFillter(kamokuRow As M_ZaiKanjoKamokuRow) As String

        ' Collects quoted KyotsuhiBumon values to be joined into the IN list of the department
        ' filters.
        Dim filterItem As New List(Of String)


        ' Example: department and project management both on, account with BumonShiyoKbn True and
        ' ProjectShiyoKbn False gives "'0','1'"; with a Nothing account both inner checks pass,
        ' giving "'0','1','5','6'".
        If BasicInfoRow.BumonKanriShiyoKbn Then
            If kamokuRow Is Nothing OrElse (kamokuRow.BumonShiyoKbn) Then
                filterItem.AddRange({"'0'", "'1'"})
            End If
        End If

        If BasicInfoRow.ProjectKanriShiyoKbn Then

            If kamokuRow Is Nothing OrElse (kamokuRow.ProjectShiyoKbn) Then
                filterItem.AddRange({"'5'", "'6'"})
            End If
        End If

        ' Empty when neither management flag allows any kind for this account.
        If filterItem.Count = 0 Then

            Return String.Empty

        Else

            Return String.Join(",", filterItem.ToArray)

        End If

    End Function

    ''' <summary>
    ''' 課税データ行を取得する
    ''' </summary>
    ''' <param name="kazeiKbn">区分番号</param>
    ''' <returns>課税行データ</returns>
    Friend Function GetKazeiRow(kazeiKbn As Integer) As ZaiFwKazeiKbnData

        ' Filters the KazeiKbn guide's data with LINQ and returns the first entry whose KazeiKbn
        ' matches, or Nothing.
        Dim targetRows = From data As ZaiFwKazeiKbnData In guiKazeiKbnGuide.GuideData Where data.KazeiKbn = kazeiKbn
        If targetRows.Count = 0 Then
            Return Nothing
        End If

        Return targetRows(0)

    End Function

    ''' <summary>
    ''' 税率区分から税率名称を取得する
    ''' </summary>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <returns>税率名称</returns>
    Private Function GetZeiritsuName(zeiritsuKbn As String) As String

        ' Returns the first matching entry's name with the two Replace calls applied in this
        ' order, or an empty string when no entry has that ZeiritsuKbn.
        Dim targetRows = From data As ZaiFwZeiritsuListData In zeiritsuListData Where data.ZeiritsuKbn = zeiritsuKbn
        If targetRows.Count <> 0 Then
            Return targetRows(0).ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
        End If
        Return String.Empty

    End Function

    ''' <summary>
    ''' 税率入力番号から税率区分を取得する
    ''' </summary>
    ''' <param name="zeiritsuInputNo">税率入力番号</param>
    ''' <returns>税率区分</returns>
    Private Function GetZeiritsuKbn(zeiritsuInputNo As String) As String

        ' Maps an input number to its ZeiritsuKbn from the same list; GetZeiritsuInputNo below
        ' does the reverse mapping.
        Dim targetRows = From data As ZaiFwZeiritsuListData In zeiritsuListData Where data.ZeiritsuInputNo = zeiritsuInputNo
        If targetRows.Count <> 0 Then
            Return targetRows(0).ZeiritsuKbn
        End If
        Return String.Empty

    End Function

    ''' <summary>
    ''' 税率区分から税率入力番号を取得する
    ''' </summary>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <returns>税率入力番号</returns>
    Private Function GetZeiritsuInputNo(zeiritsuKbn As String) As String

        ' Inverse of GetZeiritsuKbn; empty string when the kbn is not in zeiritsuListData.
        Dim targetRows = From data As ZaiFwZeiritsuListData In zeiritsuListData Where data.ZeiritsuKbn = zeiritsuKbn
        If targetRows.Count <> 0 Then
            Return targetRows(0).ZeiritsuInputNo
        End If
        Return String.Empty

    End Function

    ''' <summary>科目をセット</summary>
    ''' <param name="mRowIndex">行インディックス</param>
    ''' <param name="kamokuRow">科目行</param>
    ''' <param name="isInit">初期化フラグ　初期化時、true</param>
    Friend Function SetKamoku(mRowIndex As Integer, kamokuRow As M_ZaiKanjoKamokuRow, Optional ByVal isInit As Boolean = False) As String

        ' The caller's Redraw state is saved so the Finally block switches redraw back on only if
        ' it was on at entry; a caller that already suspended redraw keeps it suspended.
        Dim redraw = dgdMapping.Redraw
        Dim targetKey As String
        Try
            dgdMapping.redraw = False
            Dim hojoCode As String
            Dim rowHojoRow As M_ZaiHojoKamokuRow
            Dim isChangeKamoku As Boolean = False
            Dim rowBumonRow As M_CmmZaiKomonsakiBumonInfoRow
            Dim skipFlag As Boolean
            targetKey = String.Empty
            Dim isBumonEnable As Boolean
            hojoCode = String.Empty
            Dim mappingRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            ' The grid cells hold codes and display names, while the mapping row behind this grid
            ' row holds the internal IDs; both are kept in step below.
            mappingRow = GetViewRow(mRowIndex)


            isBumonEnable = False

            ' With no account the row is cleared: account ID set to 0, sub-account and department
            ' IDs nulled and their cells disabled. For passbook-receipt passbook data with
            ' KamokuType "0", the name cell shows a placeholder pointing to the deposit guide
            ' instead of staying blank.
            If kamokuRow Is Nothing Then
                If ServiceType = Fw.Data.ZaiFwConst.SharedImport.ServiceType.PassBookReceipt _
                        AndAlso DataClass = Fw.Data.ZaiFwConst.SharedImport.DataClass.Passbook _
                        AndAlso KamokuType = "0" Then

                    dgdMapping(mRowIndex, "KamokuCode").Value = String.Empty
                    dgdMapping(mRowIndex, "KamokuName").Value = "[預金ガイド選択]"
                    dgdMapping(mRowIndex, "HojoCode").Enabled = False
                    dgdMapping(mRowIndex, "HojoCode").Value = String.Empty
                    dgdMapping(mRowIndex, "HojoName").Value = String.Empty
                    dgdMapping(mRowIndex, "BumonCode").Enabled = False
                    dgdMapping(mRowIndex, "BumonCode").Value = String.Empty
                    dgdMapping(mRowIndex, "BumonName").Value = String.Empty
                    mappingRow.KamokuNaibuID = 0
                    mappingRow.SetHojoNaibuIDNull()
                    mappingRow.SetBumonNaibuIDNull()
                Else
                    mappingRow.KamokuNaibuID = 0
                    dgdMapping(mRowIndex, "KamokuCode").Value = String.Empty
                    dgdMapping(mRowIndex, "KamokuName").Value = String.Empty
                    dgdMapping(mRowIndex, "HojoCode").Enabled = False
                    dgdMapping(mRowIndex, "HojoCode").Value = String.Empty
                    dgdMapping(mRowIndex, "HojoName").Value = String.Empty
                    dgdMapping(mRowIndex, "BumonCode").Enabled = False
                    dgdMapping(mRowIndex, "BumonCode").Value = String.Empty
                    dgdMapping(mRowIndex, "BumonName").Value = String.Empty
                    mappingRow.SetHojoNaibuIDNull()
                    mappingRow.SetBumonNaibuIDNull()
                End If

            Else

                ' The stored ID is compared before it is overwritten; this flag decides at the end
                ' whether the row is recalculated and the next-cell key returned.
                isChangeKamoku = Not mappingRow.KamokuNaibuID = kamokuRow.KamokuNaibuID
                mappingRow.KamokuNaibuID = kamokuRow.KamokuNaibuID
                dgdMapping(mRowIndex, "KamokuCode").Value = kamokuRow.KamokuCode.ToString
                dgdMapping(mRowIndex, "KamokuName").Value = kamokuRow.HyojiName
                ' The sub-account cell is editable only when the account uses sub-accounts.
                dgdMapping(mRowIndex, "HojoCode").Enabled = kamokuRow.HojoShiyoKbn

                ' Uses the same two gates as BumonFillter: department management with the
                ' account's department flag, or project management with its project flag.
                If (BasicInfoRow.BumonKanriShiyoKbn AndAlso kamokuRow.BumonShiyoKbn) OrElse (BasicInfoRow.ProjectKanriShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn) Then
                    isBumonEnable = True
                Else
                    isBumonEnable = False
                End If
                dgdMapping(mRowIndex, "BumonCode").Enabled = isBumonEnable

                ' A department cell that the new account does not allow is cleared in both the
                ' grid and the mapping row.
                If (Not isBumonEnable) Then

                    dgdMapping(mRowIndex, "BumonCode").Value = String.Empty
                    dgdMapping(mRowIndex, "BumonName").Value = String.Empty
                    mappingRow.SetBumonNaibuIDNull()
                End If
            End If


            rowHojoRow = Nothing

            ' On initialisation the sub-account comes from the stored HojoNaibuID; otherwise from
            ' the code already in the cell. A code valid under the previous account but not under
            ' this one resolves to Nothing.
            If Not kamokuRow Is Nothing AndAlso kamokuRow.HojoShiyoKbn Then

                If isInit Then
                    If Not mappingRow.IsHojoNaibuIDNull Then

                        rowHojoRow = GetHojoRow(kamokuRow.KamokuNaibuID, mappingRow.HojoNaibuID)
                    End If
                Else
                    hojoCode = dgdMapping(mRowIndex, "HojoCode").Text
                    rowHojoRow = GetHojoRow(kamokuRow.KamokuNaibuID, hojoCode)
                End If

            End If

            ' Nothing here covers no account, an account without sub-accounts, a null stored ID or
            ' an unmatched code; in each case the sub-account is cleared.
            If rowHojoRow Is Nothing Then
                mappingRow.SetHojoNaibuIDNull()
                dgdMapping(mRowIndex, "HojoCode").Value = String.Empty
                dgdMapping(mRowIndex, "HojoName").Value = String.Empty

            Else
                mappingRow.HojoNaibuID = rowHojoRow.HojoNaibuID
                dgdMapping(mRowIndex, "HojoCode").Value = rowHojoRow.HojoCode
                dgdMapping(mRowIndex, "HojoName").Value = rowHojoRow.HyojiName

            End If


            If Not kamokuRow Is Nothing Then

                ' Department resolution mirrors the sub-account step: stored BumonNaibuID on
                ' initialisation, otherwise the code typed in the cell, both filtered for this
                ' account.
                If isBumonEnable Then

                    If isInit Then

                        rowBumonRow = GetBumonRow(mappingRow.BumonNaibuID, kamokuRow)

                    Else
                        rowBumonRow = GetBumonRow(dgdMapping(mRowIndex, "BumonCode").Text, kamokuRow)
                    End If
                    ' When no department row is found, the department cells and BumonNaibuID are
                    ' left as they were.
                    If rowBumonRow IsNot Nothing Then

                        skipFlag = False
                        ' Re-checks the found row's kind against the settings: "0" and "1" need
                        ' the department gates, "5" and "6" the project gates; any other
                        ' KyotsuhiBumon value is never skipped.
                        Select Case rowBumonRow.KyotsuhiBumon
                            Case "0", "1"

                                If Not BasicInfoRow.BumonKanriShiyoKbn OrElse Not (kamokuRow.BumonShiyoKbn) Then
                                    skipFlag = True
                                End If

                            Case "5", "6"

                                If Not BasicInfoRow.ProjectKanriShiyoKbn OrElse Not (kamokuRow.ProjectShiyoKbn) Then
                                    skipFlag = True
                                End If

                        End Select

                        If skipFlag Then

                            dgdMapping(mRowIndex, "BumonCode").Value = String.Empty
                            dgdMapping(mRowIndex, "BumonName").Value = String.Empty
                            mappingRow.SetBumonNaibuIDNull()
                        Else
                            dgdMapping(mRowIndex, "BumonCode").Value = rowBumonRow.BumonCode
                            dgdMapping(mRowIndex, "BumonName").Value = rowBumonRow.BumonName

                        End If

                    End If
                End If
            End If

            ' When moving forward, the next cell is the first enabled of HojoCode, BumonCode and
            ' InputKbn_Input; failing those, KamokuType "0" goes to TokureiName if enabled, else
            ' AiteKamokuMapping, and any other type goes to Tekiyo.
            If isForward Then

                If dgdMapping(mRowIndex, "HojoCode").Enabled Then

                    targetKey = "HojoCode"
                ElseIf dgdMapping(mRowIndex, "BumonCode").Enabled Then

                    targetKey = "BumonCode"
                ElseIf dgdMapping(mRowIndex, "InputKbn_Input").Enabled Then

                    targetKey = "InputKbn_Input"
                ElseIf KamokuType = "0" Then
                    If dgdMapping(mRowIndex, "TokureiName").Enabled Then

                        targetKey = "TokureiName"
                    Else
                        targetKey = "AiteKamokuMapping"
                    End If
                Else
                    targetKey = "Tekiyo"
                End If
            End If

            ' The key is only returned when a non-null account differs from the one stored before;
            ' the row is then recalculated through SetMRowValue. Re-entering the same account, or
            ' clearing it, falls through and returns an empty string.
            If isChangeKamoku AndAlso Not kamokuRow Is Nothing Then

                SetMRowValue(mRowIndex, False, False, False)

                Return targetKey
            End If
        Finally

            ' Runs on both the early return and the fall-through, so redraw is restored on every
            ' exit path, including exceptions.
            If redraw Then
                dgdMapping.redraw = True
            End If
        End Try

        Return String.Empty


    End Function
#End Region
End Class
