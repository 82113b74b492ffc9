' Validates one imported journal-entry row column by column and returns the message key of the
' first failing column, or an empty string when every checked column passes. Master lookups for
' both sides (accounts, sub-accounts, department/project codes and confirmation marks) are fetched
' once through GetShiwakeItemName before the loop. A loop over column indexes 0 to 21 then checks
' the delete flag, the date, the settlement type, the voucher number, the debit and credit
' accounts, the sub-accounts, the department/project codes, the tax classes, the amount and the
' tax amounts. The date column fills the fiscal month count and the date-based tax classification
' list that later columns read, so the index order of the loop matters. Tax classification columns
' can be rewritten in place: a code resolved through the import/export mapping table is written
' back to the input array, the import row and the tax data array.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Collections.ObjectModel

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase

#Region "定数"
#End Region

#Region "メンバ変数"
#End Region

#Region "サービスゲートウェイ"
#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' エラーコードをセットする
    ''' </summary>
    ''' <param name="rowImport">取込データ</param>
    ''' <param name="errorImportData">登録用データ</param>
    ''' <param name="errorShohizeiData">消費税額登録用データ</param>
    ''' <returns>エラーコード</returns>
    Private Function SetShiwakeError(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, ByVal errorImportData() As String, ByVal errorShohizeiData() As String) As String

        ' 科目情報(借方)
        Dim kmkInfodata() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' 補助科目(借方)
        Dim hojoKamokuData As ZaiHojoKamokuData
        ' 部門(借方)
        Dim bumonProjectInfo As CmmZaiKomonsakiBumonInfoData
        ' 科目情報(貸方)
        Dim kmkInfodataKasikata() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' 補助科目(貸方)
        Dim hojoKamokuDataKasikata As ZaiHojoKamokuData
        ' 部門(貸方)
        Dim bumonProjectInfoKasikata As CmmZaiKomonsakiBumonInfoData
        ' 確認マークコード
        Dim kakninMarkInfo As ZaiKakuninMarkData.M_ZaiKakuninMarkRow()

        ' マスタデータ取得
        Call GetShiwakeItemName(rowImport, kmkInfodata, kmkInfodataKasikata, hojoKamokuData, hojoKamokuDataKasikata, bumonProjectInfo, bumonProjectInfoKasikata, kakninMarkInfo, errorImportData, errorShohizeiData)
        ' Company-wide settings come from the first row of the basic-info table, so that table
        ' must hold at least one row. Its department/project management flags drive every branch
        ' of columns 7 and 11. Its two transitional-measure flags feed each tax classification
        ' lookup.
        Dim zaiBasicInfoRow As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = Me.m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0)

        ' Holds the fiscal month count found for the voucher date. It stays 0 until column 1
        ' passes, and column 2 reads it to decide whether settlement type 2 is allowed.
        Dim filterDate As Integer = 0
        ' Filled only when column 1 has 8 or fewer characters; a longer value leaves this empty,
        ' and the IsDate test then rejects it as a date error.
        Dim denpyoDateString As String = String.Empty
        ' Fixed at the previous-period value and used only to pick the tax-rate date for the
        ' starting classification list.
        Dim kiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.Zen
        Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow
        ' Starting list of tax classifications. Every path through column 1 either returns an
        ' error or replaces this list with the one for the voucher date. Columns 15, 16 and the
        ' credit classification therefore always read the date-based list.
        Dim filteredSeikyuKbnRows As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = Me.seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, kiKbn),
                                                                                                                   zaiBasicInfoRow.UseKeikasochiOutSide, zaiBasicInfoRow.UseKeikasochiKimatsu)
        ' Columns are checked in index order, and the first failure returns at once, so only one
        ' message key is reported per row. Column 1 must run before columns 2, 15, 16 and the
        ' credit classification, which use what it sets. errorImportData needs at least 22
        ' entries, and an index with no matching Case is not checked.
        For i As Integer = 0 To 21
            Select Case i
                Case 0
                    ' The delete flag may only be empty or "D".
                    If Not errorImportData(i).Equals(String.Empty) AndAlso Not errorImportData(i).Equals("D") Then
                        Return "Zai_Err_DeleteKbn"
                    End If
                Case 1
                    ' The voucher date is required.
                    If errorImportData(i).Equals(String.Empty) Then
                        Return "Zai_Err_Date"
                    End If
                    ' A yyyymmdd value is split into four, two and two characters and joined with
                    ' slashes before IsDate checks it.
                    If Len(errorImportData(i)) <= 8 Then
                        denpyoDateString = String.Format("{0}/{1}/{2}", Strings.MidB(errorImportData(i), 1, 4), Strings.MidB(errorImportData(i), 5, 2), Strings.MidB(errorImportData(i), 7, 2))
                    End If
                    If Not IsDate(denpyoDateString) Then
                        Return "Zai_Err_Date"
                    Else
                        '当月までの年度の月数を取得
                        tsukisuRows = CType(Me.m_TsukisuData.C_ZaiTsukisu.Select(String.Format("YukoKbn = 1 AND KikanFrom <= '{0}' AND '{1}' <= KikanTo", CDate(denpyoDateString).ToString("yyyy/MM/dd"), CDate(denpyoDateString).ToString("yyyy/MM/dd")), "Tsukisu"), CZaiTsukisuData.C_ZaiTsukisuRow())
                        ' No matching row means the date lies outside every active period, which
                        ' returns Zai_Err_JigyonendoHanni.
                        If 0 < tsukisuRows.Length Then
                            '事業年度内
                            filterDate = tsukisuRows(tsukisuRows.Length - 1).Tsukisu
                            Dim shiwakeInputUmu As Boolean
                            ' 追加学校法人様対応 第2仮決算科目を使用する場合、第2仮決算の仕訳入力対象でチェック
                            If tsukisuRows.Length = 2 AndAlso errorImportData(2).Equals("2") Then
                                shiwakeInputUmu = tsukisuRows(1).ShiwakeInputUmu
                            Else
                                shiwakeInputUmu = tsukisuRows(0).ShiwakeInputUmu
                            End If
                            If Not shiwakeInputUmu Then
                                ' The date falls in a known period, but journal input is not
                                ' allowed for it.
                                Return "Zai_Err_DateShiwakeInputKaishiTsuki"
                            End If
                        Else
                            '事業年度以外
                            Return "Zai_Err_JigyonendoHanni"
                        End If
                        ' Rebuilds the classification list for the voucher date, so later columns
                        ' only match codes that are valid on that day.
                        filteredSeikyuKbnRows = Me.seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, CDate(denpyoDateString), zaiBasicInfoRow.UseKeikasochiOutSide, zaiBasicInfoRow.UseKeikasochiKimatsu)
                    End If
                Case 2
                    ' The settlement type must be exactly "0", "1" or "2", so an empty value also
                    ' fails.
                    If Not errorImportData(i).Equals("0") AndAlso Not errorImportData(i).Equals("1") AndAlso Not errorImportData(i).Equals("2") Then
                        Return "Zai_Err_KessanKbn"
                    Else
                        ' Type 2 is accepted only in month 13: filterDate 12 with "2" returns an
                        ' error, while 13 passes.
                        If filterDate > 0 AndAlso filterDate <> 13 AndAlso errorImportData(i).Equals("2") Then
                            Return "Zai_Err_KessanKbn"
                        End If
                    End If
                Case 3
                    If Not errorImportData(i).Equals(String.Empty) Then
                        ' The voucher number is optional. When present it must be numeric, at most
                        ' 6 characters, not the single character "0" and not negative. IsNumeric
                        ' runs before CInt, so non-numeric text returns a message key instead of
                        ' reaching the conversion.
                        If Not IsNumeric(errorImportData(i)) Then
                            Return "Zai_Err_DenpyoNumber"
                        End If
                        If Len(errorImportData(i)) > 6 Then
                            Return "Zai_Err_DenpyoNumber"
                        End If
                        If errorImportData(i).Equals("0") Then
                            Return "Zai_Err_DenpyoNumberZero"
                        End If
                        If CInt(errorImportData(i)) < 0 Then
                            Return "Zai_Err_DenpyoNumber"
                        End If
                    End If
                Case 4
                    If Not errorImportData(i).Equals(String.Empty) Then
                        ' The internal-transaction flag is optional; when present it must be "0"
                        ' or "1".
                        If Not errorImportData(i).Equals("0") AndAlso Not errorImportData(i).Equals("1") Then
                            Return "Zai_Err_NaibuTorihikiCheck"
                        End If
                    End If
                Case 5
                    ' The debit account is required. It must be found in the account master with a
                    ' usage class other than "0", and an empty lookup result fails with the same
                    ' key.
                    If errorImportData(i).Equals(String.Empty) Then
                        Return "Zai_Err_KamokuCode"
                    Else
                        If Not kmkInfodata Is Nothing AndAlso 0 < kmkInfodata.Length Then
                            If kmkInfodata(0).ShiyoKbn.Equals("0") Then
                                Return "Zai_Err_KamokuCode"
                            End If
                        Else
                            Return "Zai_Err_KamokuCode"
                        End If
                    End If
                Case 6
                    If Not kmkInfodata Is Nothing AndAlso 0 < kmkInfodata.Length Then
                        ' An account without sub-accounts rejects a code only when both this
                        ' column and the row's KariHojoCode are filled. An account with
                        ' sub-accounts needs at least one row from the sub-account lookup.
                        If Not kmkInfodata(0).HojoShiyoKbn AndAlso Not errorImportData(i).Equals(String.Empty) AndAlso Not rowImport.KariHojoCode.Equals(String.Empty) Then
                            Return "Zai_Err_HojoCode"
                        ElseIf kmkInfodata(0).HojoShiyoKbn AndAlso hojoKamokuData.M_ZaiHojoKamoku.Count <= 0 Then
                            Return "Zai_Err_HojoCode"
                        End If
                    End If
                Case 7
                    ' Column 5 already returned for a missing debit account, so this guard holds
                    ' whenever this case is reached.
                    If Not kmkInfodata Is Nothing AndAlso kmkInfodata.Length > 0 Then
                        ' When the company manages neither departments nor projects, any code here
                        ' is an error.
                        If Not zaiBasicInfoRow.BumonKanriShiyoKbn AndAlso Not zaiBasicInfoRow.ProjectKanriShiyoKbn Then
                            If errorImportData(i) <> String.Empty Then
                                Return "Zai_Err_BumonProjectCode"
                            End If
                        ElseIf Not kmkInfodata(0).BumonShiyoKbn AndAlso Not kmkInfodata(0).ProjectShiyoKbn Then
                            If errorImportData(i) <> String.Empty Then
                                Return Me.GetBumonProjectErrMessage(zaiBasicInfoRow)
                            End If
                        Else
                            ' The company manages both: a code is required and must appear in the
                            ' lookup. The KyotsuhiBumon category of the code must fit the account,
                            ' where "0" and "1" are department categories and "5" and "6" are
                            ' project categories.
                            If (True = zaiBasicInfoRow.BumonKanriShiyoKbn) AndAlso (True = zaiBasicInfoRow.ProjectKanriShiyoKbn) Then
                                If errorImportData(i) = String.Empty Then
                                    Return "Zai_Err_BumonProjectCode"
                                End If
                                ' The lookup must return at least one row, and only the category
                                ' of its first row is checked.
                                If bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                    Return "Zai_Err_BumonProjectCode"
                                End If
                                If (True = kmkInfodata(0).BumonShiyoKbn) AndAlso (True = kmkInfodata(0).ProjectShiyoKbn) Then
                                    ' An account using both accepts any of the four categories. An
                                    ' account using departments only with a category "5" code
                                    ' returns Zai_Err_BumonCode.
                                    Select Case bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1", "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonProjectCode"
                                    End Select
                                ElseIf True = kmkInfodata(0).BumonShiyoKbn Then
                                    Select Case bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonCode"
                                    End Select
                                ElseIf True = kmkInfodata(0).ProjectShiyoKbn Then
                                    Select Case bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_ProjectCode"
                                    End Select
                                End If
                            ElseIf True = zaiBasicInfoRow.BumonKanriShiyoKbn Then
                                If Not kmkInfodata(0).BumonShiyoKbn Then
                                    If errorImportData(i) <> String.Empty Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                Else
                                    If errorImportData(i) = String.Empty Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                    If bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                    Select Case bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonCode"
                                    End Select
                                End If
                            ElseIf True = zaiBasicInfoRow.ProjectKanriShiyoKbn Then
                                If Not kmkInfodata(0).ProjectShiyoKbn Then
                                    If errorImportData(i) <> String.Empty Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                Else
                                    If errorImportData(i) = String.Empty Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                    If bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                    Select Case bumonProjectInfo.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_ProjectCode"
                                    End Select
                                End If

                            End If
                        End If
                    Else
                        Return "Zai_Err_KamokuCode"
                    End If
                Case 8
                    ' The debit taxable class is optional. When present it must be numeric, at
                    ' most 2 characters and not negative; "-1" passes the length test and is
                    ' caught by the sign test.
                    If Not errorImportData(i).Equals(String.Empty) Then
                        If Not IsNumeric(errorImportData(i)) Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                        If Len(errorImportData(i)) > 2 Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                        If CInt(errorImportData(i)) < 0 Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                    End If
                Case 16
                    ' The debit tax classification is optional, and an empty or missing value
                    ' skips every check below.
                    If errorImportData(i) Is Nothing OrElse errorImportData(i).Equals(String.Empty) Then
                        Exit Select
                    End If
                    If Not IsNumeric(errorImportData(i)) Then
                        Return "Zai_Err_SyohizeiSeikyuKbn"
                    End If

                    ' The code is first looked up by SeikyuKbn in the import/export mapping table.
                    Dim selectedSeikyuKbnRow As ZaiSeikyuKbnInfoData.M_ZaiSeikyuKbnInfoRow = (From row In Me.m_ShiwakeDataImportResultData.ShiwakeImportExportSeikyuData.M_ZaiSeikyuKbnInfo
                                                                             Where (row.SeikyuKbn = errorImportData(i))).FirstOrDefault()
                    If selectedSeikyuKbnRow IsNot Nothing Then
                        ' A mapped code is matched against the date-based list by its real code,
                        ' with both sides left-padded with "0" to two characters, so "5" matches
                        ' "05".
                        Dim selectedRow As ZaiFwSeikyuKbnData = (From row In filteredSeikyuKbnRows
                                                                     Where row.SeikyuKbn.PadLeft(2, "0"c) = selectedSeikyuKbnRow.SeikyuKbnRealCode.PadLeft(2, "0"c)).FirstOrDefault()
                        If selectedRow IsNot Nothing Then
                            ' The matched list code replaces the raw value in the input array, the
                            ' row's KariSeikyuKbn and index 3 of the tax data array.
                            errorImportData(i) = selectedRow.SeikyuKbn
                            rowImport.KariSeikyuKbn = selectedRow.SeikyuKbn
                            errorShohizeiData(3) = selectedRow.SeikyuKbn
                        Else
                            Return "Zai_Err_SyohizeiSeikyuKbn"
                        End If
                    Else
                        ' An unmapped code must equal a listed SeikyuKbn exactly, without padding.
                        ' Only the import row is updated, and the input array keeps the value as
                        ' entered.
                        Dim selectedRow As ZaiFwSeikyuKbnData = (From row In filteredSeikyuKbnRows
                                                                     Where (row.SeikyuKbn = errorImportData(i))).FirstOrDefault()
                        If selectedRow Is Nothing Then
                            Return "Zai_Err_SyohizeiSeikyuKbn"
                        End If
                        rowImport.KariSeikyuKbn = selectedRow.SeikyuKbn
                    End If
                Case 9
                    If errorImportData(i).Equals(String.Empty) Then
                        Return "Zai_Err_KamokuCode"
                    Else
                        ' Credit account: the same rules as column 5, using the credit-side
                        ' account lookup.
                        If Not kmkInfodataKasikata Is Nothing AndAlso 0 < kmkInfodataKasikata.Length Then
                            If kmkInfodataKasikata(0).ShiyoKbn.Equals("0") Then
                                Return "Zai_Err_KamokuCode"
                            End If
                        Else
                            Return "Zai_Err_KamokuCode"
                        End If
                    End If
                Case 10
                    If Not kmkInfodataKasikata Is Nothing AndAlso 0 < kmkInfodataKasikata.Length Then
                        ' Credit sub-account: the same rules as column 6, using KashiHojoCode and
                        ' the credit-side sub-account lookup.
                        If Not kmkInfodataKasikata(0).HojoShiyoKbn AndAlso Not errorImportData(i).Equals(String.Empty) AndAlso Not rowImport.KashiHojoCode.Equals(String.Empty) Then
                            Return "Zai_Err_HojoCode"
                        ElseIf kmkInfodataKasikata(0).HojoShiyoKbn AndAlso hojoKamokuDataKasikata.M_ZaiHojoKamoku.Count <= 0 Then
                            Return "Zai_Err_HojoCode"
                        End If
                    End If
                Case 11
                    ' Credit department/project: the same decision tree as column 7, reading the
                    ' credit-side account and the credit-side department/project lookup.
                    If Not kmkInfodataKasikata Is Nothing AndAlso kmkInfodataKasikata.Length > 0 Then
                        If Not zaiBasicInfoRow.BumonKanriShiyoKbn AndAlso Not zaiBasicInfoRow.ProjectKanriShiyoKbn Then
                            If errorImportData(i) <> String.Empty Then
                                Return "Zai_Err_BumonProjectCode"
                            End If
                        ElseIf Not kmkInfodataKasikata(0).BumonShiyoKbn AndAlso Not kmkInfodataKasikata(0).ProjectShiyoKbn Then
                            If errorImportData(i) <> String.Empty Then
                                Return Me.GetBumonProjectErrMessage(zaiBasicInfoRow)
                            End If
                        Else
                            If (True = zaiBasicInfoRow.BumonKanriShiyoKbn) AndAlso (True = zaiBasicInfoRow.ProjectKanriShiyoKbn) Then
                                If errorImportData(i) = String.Empty Then
                                    Return "Zai_Err_BumonProjectCode"
                                End If
                                If bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                    Return "Zai_Err_BumonProjectCode"
                                End If
                                If (True = kmkInfodataKasikata(0).BumonShiyoKbn) AndAlso (True = kmkInfodataKasikata(0).ProjectShiyoKbn) Then
                                    Select Case bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1", "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonProjectCode"
                                    End Select
                                ElseIf True = kmkInfodataKasikata(0).BumonShiyoKbn Then
                                    Select Case bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonCode"
                                    End Select
                                ElseIf True = kmkInfodataKasikata(0).ProjectShiyoKbn Then
                                    Select Case bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_ProjectCode"
                                    End Select
                                End If
                            ElseIf True = zaiBasicInfoRow.BumonKanriShiyoKbn Then
                                If Not kmkInfodataKasikata(0).BumonShiyoKbn Then
                                    If errorImportData(i) <> String.Empty Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                Else
                                    If errorImportData(i) = String.Empty Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                    If bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                        Return "Zai_Err_BumonCode"
                                    End If
                                    Select Case bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "0", "1"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_BumonCode"
                                    End Select
                                End If
                            ElseIf True = zaiBasicInfoRow.ProjectKanriShiyoKbn Then
                                If Not kmkInfodataKasikata(0).ProjectShiyoKbn Then
                                    If errorImportData(i) <> String.Empty Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                Else
                                    If errorImportData(i) = String.Empty Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                    If bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo.Count <= 0 Then
                                        Return "Zai_Err_ProjectCode"
                                    End If
                                    Select Case bumonProjectInfoKasikata.M_CmmZaiKomonsakiBumonInfo(0).KyotsuhiBumon
                                        Case "5", "6"
                                            '正常
                                        Case Else
                                            Return "Zai_Err_ProjectCode"
                                    End Select
                                End If
                            End If
                        End If
                    Else
                        Return "Zai_Err_KamokuCode"
                    End If
                Case 12
                    ' Credit taxable class: the same limits as column 8.
                    If Not errorImportData(i).Equals(String.Empty) Then
                        If Not IsNumeric(errorImportData(i)) Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                        If Len(errorImportData(i)) > 2 Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                        If CInt(errorImportData(i)) < 0 Then
                            Return "Zai_Err_SyohizeiKazeiKbn"
                        End If
                    End If
                ' Credit tax classification, at the index held by KashiSeikyuKbnColumn. It mirrors
                ' column 16, writing to KashiSeikyuKbn and to index 7 of the tax data array.
                Case KashiSeikyuKbnColumn
                    If errorImportData(i) Is Nothing OrElse errorImportData(i).Equals(String.Empty) Then
                        Exit Select
                    End If
                    If Not IsNumeric(errorImportData(i)) Then
                        Return "Zai_Err_SyohizeiSeikyuKbn"
                    End If

                    Dim selectedSeikyuKbnRow As ZaiSeikyuKbnInfoData.M_ZaiSeikyuKbnInfoRow = (From row In Me.m_ShiwakeDataImportResultData.ShiwakeImportExportSeikyuData.M_ZaiSeikyuKbnInfo
                                                                             Where (row.SeikyuKbn = errorImportData(i))).FirstOrDefault()
                    If selectedSeikyuKbnRow IsNot Nothing Then
                        Dim selectedRow As ZaiFwSeikyuKbnData = (From row In filteredSeikyuKbnRows
                                                                     Where row.SeikyuKbn.PadLeft(2, "0"c) = selectedSeikyuKbnRow.SeikyuKbnRealCode.PadLeft(2, "0"c)).FirstOrDefault()
                        If selectedRow IsNot Nothing Then
                            errorImportData(i) = selectedRow.SeikyuKbn
                            rowImport.KashiSeikyuKbn = selectedRow.SeikyuKbn
                            errorShohizeiData(7) = selectedRow.SeikyuKbn
                        Else
                            Return "Zai_Err_SyohizeiSeikyuKbn"
                        End If
                    Else
                        Dim selectedRow As ZaiFwSeikyuKbnData = (From row In filteredSeikyuKbnRows
                                                                     Where (row.SeikyuKbn = errorImportData(i))).FirstOrDefault()
                        If selectedRow Is Nothing Then
                            Return "Zai_Err_SyohizeiSeikyuKbn"
                        End If
                        rowImport.KashiSeikyuKbn = selectedRow.SeikyuKbn
                    End If
                Case 13
                    ' The amount is required.
                    If errorImportData(i).Equals(String.Empty) Then
                        Return "Zai_Err_KingakuBlank"
                    Else
                        ' Only an optional minus sign followed by digits is accepted, so decimals,
                        ' commas and spaces fail.
                        If Not System.Text.RegularExpressions.Regex.IsMatch(errorImportData(i), "^-?\d+$") Then
                            Return "Zai_Err_DenpyoKingaku"
                        Else
                            Dim shohizeigakuMax As Integer = Len(errorImportData(i))
                            ' The length includes the sign. Thirteen or more characters always
                            ' fail, and twelve fail only for non-negative values, so at most 11
                            ' digits pass either way; "-99999999999" passes and "100000000000"
                            ' fails.
                            If shohizeigakuMax >= 13 OrElse (shohizeigakuMax = 12 AndAlso CDec(errorImportData(i)) >= 0) Then
                                Return "Zai_Err_DenpyoKingaku"
                            End If
                        End If
                    End If
                Case 14
                    If Not errorImportData(i).Equals(String.Empty) Then
                        ' The confirmation mark is optional, but a filled value must have produced
                        ' at least one master row.
                        If kakninMarkInfo Is Nothing OrElse kakninMarkInfo.Length <= 0 Then
                            Return "Zai_Err_MitorokuKakuninMark"
                        End If
                    End If
                Case 15
                    ' Works out whether the debit and credit classifications carry ControlKbn "1".
                    ' Column 16 is read here before its own case runs, so this sees the code as
                    ' entered, not a mapped one.
                    If errorImportData(i) IsNot Nothing Then
                        Dim debitTaxableKbn As Boolean = False
                        If Not errorImportData(16).Equals(String.Empty) AndAlso IsNumeric(errorImportData(16)) Then
                            Dim selectedRow As ZaiFwSeikyuKbnData = (From row As ZaiFwSeikyuKbnData In filteredSeikyuKbnRows
                                                                         Where (row.SeikyuKbn = errorImportData(16))).FirstOrDefault()
                            ' When the code is not in the list, a newly constructed
                            ' ZaiFwSeikyuKbnData is used, so ControlKbn can still be read.
                            Dim seikyuKbnData As ZaiFwSeikyuKbnData = If(selectedRow IsNot Nothing, selectedRow, New ZaiFwSeikyuKbnData())

                            debitTaxableKbn = seikyuKbnData.ControlKbn = "1"
                        End If

                        Dim creditTaxableKbn As Boolean = False
                        If Not errorImportData(KashiSeikyuKbnColumn).Equals(String.Empty) AndAlso IsNumeric(errorImportData(KashiSeikyuKbnColumn)) Then
                            Dim selectedRow As ZaiFwSeikyuKbnData = (From row As ZaiFwSeikyuKbnData In filteredSeikyuKbnRows
                                                                         Where (row.SeikyuKbn = errorImportData(KashiSeikyuKbnColumn))).FirstOrDefault()
                            Dim seikyuKbnData As ZaiFwSeikyuKbnData = If(selectedRow IsNot Nothing, selectedRow, New ZaiFwSeikyuKbnData())

                            creditTaxableKbn = seikyuKbnData.ControlKbn = "1"
                        End If

                    End If
                Case 18 To 21
                    ' Tax amount columns 18 to 21 are optional, and an empty or missing value
                    ' skips them.
                    If Not errorImportData(i) Is Nothing AndAlso Not errorImportData(i).Equals(String.Empty) Then
                        If Not System.Text.RegularExpressions.Regex.IsMatch(errorImportData(i), "^-?\d+$") Then
                            Return "Zai_Err_DenpyoShohizeigaku"
                        Else
                            ' 金額最大文字数
                            Dim shohizeigakuMax As Integer = Len(errorImportData(i))
                            ' 数値分解
                            Dim shohizeigakuNum As Decimal = NullReplace.NDec(errorImportData(i))
                            ' Same size limit as the amount: a negative value fails at 13 or more
                            ' characters, and any other value fails at 12 or more.
                            If shohizeigakuNum < 0 Then
                                If shohizeigakuMax >= 13 Then
                                    Return "Zai_Err_DenpyoShohizeigaku"
                                End If
                            ElseIf shohizeigakuMax >= 12 Then
                                Return "Zai_Err_DenpyoShohizeigaku"
                            End If
                            ' 金額と消費税額の符号不一致チェック
                            If NullReplace.NDec(errorImportData(13)) > 0 AndAlso NullReplace.NDec(errorImportData(i)) < 0 OrElse NullReplace.NDec(errorImportData(13)) < 0 AndAlso NullReplace.NDec(errorImportData(i)) > 0 Then
                                Return "Zai_Err_ShohizeigakuSignMismatch"
                            End If
                            ' The tax may not exceed the amount in size: amount 1000 with tax 1100
                            ' fails here, while tax -1100 has already failed the sign test.
                            If Math.Abs(NullReplace.NDec(errorImportData(i))) > Math.Abs(NullReplace.NDec(errorImportData(13))) Then
                                Return "Zai_Err_ShohizeigakuOver"
                            End If

                            ' 消費税額の両方入力チェック
                            If i = 18 AndAlso NullReplace.NDec(errorImportData(i)) <> 0 AndAlso
                                    Not errorImportData(KariKariBaraiShohizeiColumn) Is Nothing AndAlso
                                    Not errorImportData(KariKariBaraiShohizeiColumn).Equals(String.Empty) AndAlso
                                    System.Text.RegularExpressions.Regex.IsMatch(errorImportData(KariKariBaraiShohizeiColumn), "^-?\d+$") AndAlso
                                    NullReplace.NDec(errorImportData(KariKariBaraiShohizeiColumn)) <> 0 Then
                                ' Reached when column 18 and the column at
                                ' KariKariBaraiShohizeiColumn are both non-zero. The partner
                                ' column is pattern-checked inside the condition because its own
                                ' case may not have run yet.
                                Return "Zai_Err_DenpyoShohizeigakuSetBoth"
                            ElseIf i = 20 AndAlso NullReplace.NDec(errorImportData(i)) <> 0 AndAlso Not errorImportData(21) Is Nothing AndAlso Not errorImportData(21).Equals(String.Empty) AndAlso System.Text.RegularExpressions.Regex.IsMatch(errorImportData(21), "^-?\d+$") AndAlso NullReplace.NDec(errorImportData(21)) <> 0 Then
                                ' The same both-filled rule for columns 20 and 21, checked only
                                ' when column 20 is processed.
                                Return "Zai_Err_DenpyoShohizeigakuSetBoth"
                            End If
                        End If
                    End If
            End Select
        Next

        ' Every checked column passed, so the empty string means no error for this row.
        Return String.Empty
    End Function
#End Region

End Class
