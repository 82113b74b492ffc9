' Validates and imports the journal vouchers the user has flagged for import in the voucher grid,
' then refreshes the control's master data. ShiwakeCheck runs first: it silently unflags vouchers
' whose date cannot be imported, then checks each remaining flagged row in stages and stops at the
' first failure, either focusing the bad cell or raising ImportCheckError.
' ExecuteShiwakeDataImport picks a write routine by m_Mode and sends all of them the same result,
' creation data, counters and last-date value. It then recalculates balances, reports the counts
' and turns the user's answer into the returned status. ReloadData refreshes the shared
' controlData tables in place before calling SetLoadData.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZai0005FwMasterErrorCheckLogicData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Zai0242FwShiwakeDataImportAdapter
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region " メンバー変数 "

#End Region

#Region " Public Method "
    ''' <summary>
    ''' 入力日付が取込可能か判定
    ''' </summary>
    Public Function ShiwakeCheck() As Boolean
        ' When a grid row is active, the active cell is moved to the ImportFlg column before the
        ' rows are scanned.
        If Me.dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
            Me.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
        End If

        ' Rows are read by index from the data table, not from the grid view, so flagged rows that
        ' the view hides are checked as well.
        For i As Integer = 0 To ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1
            Dim row = ShiwakeData.C_ZaiShiwakeListInputControlUse(i)

            '取込指定されている伝票を対象にエラーチェックする
            If row.ImportFlg Then
                '取込対象外日付の場合は、取込指定を外す
                If shiwakeInputStartDate > row.DenpyoDate OrElse
                   row.DenpyoDate > yokkiToDate Then

                    row.ImportFlg = False
                    Continue For

                Else
                    '入力対象月を取得
                    Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukisuData(row.DenpyoDate)

                    '月数マスタ上で、入力対象月でない場合は、取込指定を外す
                    If tsukisuRow Is Nothing OrElse
                       tsukisuRow.ShiwakeInputUmu = False Then

                        row.ImportFlg = False
                        Continue For

                    Else
                        ' This branch is reached only when the month row exists and allows input.
                        ' The gateway then checks the voucher's period class, month and day
                        ' against the confirmed-month table in controlData.
                        Dim zaiFwTsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW()

                        '入力日付が確定対象の年月のものか判定
                        If zaiFwTsukisuCalcLogicGW.IsKakuteiTsukiDBLess(UserContext,
                                                                        tsukisuRow.KiKbn,
                                                                        row.DenpyoDate.Month,
                                                                        row.DenpyoDate.Day,
                                                                        controlData.ShiwakeKakuteiTsukiData) Then
                            row.ImportFlg = False
                            Continue For
                        End If
                    End If
                End If
            End If

            ' This catches rows that were never flagged and rows that lost their flag in the date
            ' checks above. Only rows still flagged go through the field checks.
            If Not row.ImportFlg Then Continue For

            ' stopFlg marks the first failure. errkbn holds the grid column key that gets focus,
            ' and errtxt holds the message ID shown to the user.
            Dim stopFlg As Boolean = False
            Dim errtxt As String = String.Empty
            Dim errkbn As String = String.Empty

            '「消費税」が入力されている行かを判定
            Dim shohizeiflg As Boolean = Me(row.DenpyoDate)

            '借方・貸方のいずれかの入力区分が"2"
            Dim inputKbn2Flg As Boolean = If(row.KariInputKbn.Equals("2") _
                                                 OrElse row.KashiInputKbn.Equals("2"),
                                             True, False)

            '借方・貸方のいずれかの入力区分が"1"
            Dim inputKbn1Flg As Boolean = If(row.KariInputKbn.Equals("1") _
                                                 OrElse row.KashiInputKbn.Equals("1"),
                                             True, False)

            '摘要を除く項目について必須チェック
            '科目コード
            If row.KariKamokuCode = String.Empty Then
                stopFlg = True
                errkbn = "KariKamokuCode"

                '補助科目コード
            ElseIf row.KariHojoShiyoKbn _
                AndAlso Not row.KariSpaceHojoShiyoKbn _
                AndAlso row.KariHojoCode = String.Empty Then
                stopFlg = True
                errkbn = "KariHojoCode"

            Else
                '部門又はプロジェクトコード（借方）
                If (BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso row.KariBumonShiyoKbn) OrElse
                        (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso row.KariProjectShiyoKbn) Then
                    If row.KariBumonCode = String.Empty Then
                        stopFlg = True
                        errkbn = "KariBumonCode"
                        ' GoTo skips the remaining required-field checks, so a blank debit
                        ' department ends the required stage at once.
                        GoTo BumonNext
                    End If
                End If

                '科目コード
                If row.KashiKamokuCode = String.Empty Then
                    stopFlg = True
                    errkbn = "KashiKamokuCode"

                    '補助科目コード
                ElseIf row.KashiHojoShiyoKbn _
                    AndAlso Not row.KashiSpaceHojoShiyoKbn _
                    AndAlso row.KashiHojoCode = String.Empty Then
                    stopFlg = True
                    errkbn = "KashiHojoCode"

                Else
                    '部門又はプロジェクトコード（ 貸方 ）
                    If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso
                        row.KashiBumonShiyoKbn OrElse
                        BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso
                        row.KashiProjectShiyoKbn Then
                        If row.KashiBumonCode = String.Empty Then
                            stopFlg = True
                            errkbn = "KashiBumonCode"

                            GoTo BumonNext
                        End If
                    End If

                    '消費税入力区分
                    If shohizeiflg AndAlso row.KariInputKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KariInputKbn_Input"

                        '消費税率区分
                    ElseIf shohizeiflg AndAlso row.KariZeiritsuKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KariZeiritsuKbn_Input"

                        '消費税課税可能額区分
                    ElseIf shohizeiflg AndAlso row.NKariKazeiKbn Is Nothing Then
                        stopFlg = True
                        errkbn = "KariKazeiKbn_Input"

                        '消費税請求書区分
                    ElseIf shohizeiflg AndAlso row.KariSeikyuKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KariSeikyuKbn_Input"

                        '消費税入力区分
                    ElseIf shohizeiflg AndAlso row.KashiInputKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KashiInputKbn_Input"

                        '消費税率区分
                    ElseIf shohizeiflg AndAlso row.KashiZeiritsuKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KashiZeiritsuKbn_Input"

                        '消費税課税可能額区分
                    ElseIf shohizeiflg AndAlso row.NKashiKazeiKbn Is Nothing Then
                        stopFlg = True
                        errkbn = "KashiKazeiKbn_Input"

                        '消費税請求書区分
                    ElseIf shohizeiflg AndAlso row.KashiSeikyuKbn = String.Empty Then
                        stopFlg = True
                        errkbn = "KashiSeikyuKbn_Input"
                    End If
                End If
            End If
BumonNext:
            ' All required-field failures share one message ID. errkbn still tells them apart by
            ' the column that gets focus.
            If stopFlg Then errtxt = "Zai_Err_InputBlank"

            '形式チェック
            If Not stopFlg Then
                ' Format checks look up each code in the masters. A sub-account code is checked
                ' only when the account uses sub-accounts, and both sides' accounts are checked
                ' before any sub-account.
                If GetKamouRow(row.KariKamokuCode) Is Nothing Then
                    stopFlg = True
                    errkbn = "KariKamokuCode"
                    errtxt = "Zai_Err_KamokuCode"
                ElseIf GetKamouRow(row.KashiKamokuCode) Is Nothing Then
                    stopFlg = True
                    errkbn = "KashiKamokuCode"
                    errtxt = "Zai_Err_KamokuCode"
                ElseIf row.KariHojoShiyoKbn AndAlso GetHojoRow(row.KariKamokuNaibuID, row.KariHojoCode) Is Nothing Then
                    stopFlg = True
                    errkbn = "KariHojoCode"
                    errtxt = "Zai_Err_HojoCode"
                ElseIf row.KashiHojoShiyoKbn AndAlso GetHojoRow(row.KashiKamokuNaibuID, row.KashiHojoCode) Is Nothing Then
                    stopFlg = True
                    errkbn = "KashiHojoCode"
                    errtxt = "Zai_Err_HojoCode"
                End If
            End If

            If Not stopFlg Then
                '部門又はプロジェクトコード（借方）
                If (BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso row.KariBumonShiyoKbn) OrElse
                   (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso row.KariProjectShiyoKbn) Then
                    ' The department or project code is looked up together with its account code.
                    ' The row's KyotsuhiBumon value then decides whether the code kind fits what
                    ' this row allows.
                    Dim rowbumon = GetBumonRow(row.KariBumonCode, row.KariKamokuCode)
                    Dim kyostuBumonFlg As Boolean = False

                    If Not rowbumon Is Nothing Then
                        ' Values "0" and "1" are valid only when department management and the
                        ' row's department usage are both on. Values "5" and "6" need the same for
                        ' projects. Any other value leaves the flag False, so the code is
                        ' accepted. For example, a "5" row while project management is off sets
                        ' the flag and fails.
                        Select Case rowbumon.KyotsuhiBumon
                            Case "0", "1"
                                kyostuBumonFlg = If(BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
                                                        AndAlso row.KariBumonShiyoKbn,
                                                    False,
                                                    True)

                            Case "5", "6"
                                kyostuBumonFlg = If(BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn _
                                                        AndAlso row.KariProjectShiyoKbn,
                                                    False,
                                                    True)
                        End Select
                    End If

                    If rowbumon Is Nothing OrElse
                       kyostuBumonFlg Then
                        stopFlg = True
                        errkbn = "KariBumonCode"
                        errtxt = "Zai_Err_BumonProjectCode"
                    End If
                End If

                '部門又はプロジェクトコード（貸方）
                If stopFlg = False Then
                    If (BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso row.KashiBumonShiyoKbn) OrElse
                   (BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso row.KashiProjectShiyoKbn) Then
                        Dim rowbumon = GetBumonRow(row.KashiBumonCode, row.KashiKamokuCode)
                        Dim kyostuBumonFlg As Boolean = False

                        If Not rowbumon Is Nothing Then
                            Select Case rowbumon.KyotsuhiBumon
                                Case "0", "1"
                                    kyostuBumonFlg = If(BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
                                                            AndAlso row.KashiBumonShiyoKbn,
                                                        False,
                                                        True)

                                Case "5", "6"
                                    kyostuBumonFlg = If(BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn _
                                                            AndAlso row.KashiProjectShiyoKbn,
                                                        False,
                                                        True)
                            End Select
                        End If

                        If rowbumon Is Nothing OrElse
                           kyostuBumonFlg Then
                            stopFlg = True
                            errkbn = "KashiBumonCode"
                            errtxt = "Zai_Err_BumonProjectCode"
                        End If
                    End If
                End If
            End If

            If Not stopFlg Then
                '消費税課税区分
                If shohizeiflg Then
                    If GetKazeiRow(row.KariKazeiKbn) Is Nothing Then
                        stopFlg = True
                        errkbn = "KariKazeiKbn_Input"
                        errtxt = "Zai_Err_SyohizeiKazeiKbn"
                    ElseIf GetKazeiRow(row.KashiKazeiKbn) Is Nothing Then
                        stopFlg = True
                        errkbn = "KashiKazeiKbn_Input"
                        errtxt = "Zai_Err_SyohizeiKazeiKbn"
                    End If
                End If
            End If

            '取り込まれた金額のチェック
            If Not stopFlg Then
                '仕訳画面オプションで、仕訳金額の0表示が不許可の場合
                If Not m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn _
                   AndAlso row.Kingaku = 0 Then
                    stopFlg = True
                    errkbn = "Kingaku"
                    errtxt = "Zai_Err_DenpyoKingakuZero"

                    '仕訳画面オプションで、仕訳金額の－表示が不許可の場合
                ElseIf Not m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn _
                   AndAlso row.Kingaku < 0 Then
                    stopFlg = True
                    errkbn = "Kingaku"
                    errtxt = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
                End If
            End If

            '取り込まれた消費税額のチェック
            If Not stopFlg Then
                If shohizeiflg Then
                    ' Tax amount checks: a sign opposite to the amount fails first. A negative tax
                    ' amount fails next when negatives are not allowed, which catches cases such
                    ' as amount 0 with tax -5. Last, the tax may not exceed the amount: amount
                    ' 1000 with tax 1200 fails, and so does amount -1000 with tax -1200, since
                    ' -1000 > -1200.
                    If (row.Kingaku > 0 AndAlso row.Shohizeigaku < 0) OrElse
                        (row.Kingaku < 0 AndAlso row.Shohizeigaku > 0) Then
                        stopFlg = True
                        errkbn = "Shohizeigaku"
                        errtxt = "Zai_Err_ShohizeigakuSignMismatch"

                        '仕訳画面オプションで、消費税額が－符号、且つ、金額が＋の場合でも、仕訳金額の－表示が不許可の場合
                    ElseIf Not m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn _
                               AndAlso row.Shohizeigaku < 0 Then
                        stopFlg = True
                        errkbn = "Shohizeigaku"
                        errtxt = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)

                    ElseIf (row.Kingaku >= 0 AndAlso
                                row.Kingaku < row.Shohizeigaku) OrElse
                            (row.Kingaku < 0 AndAlso
                                row.Kingaku > row.Shohizeigaku) Then
                        stopFlg = True
                        errkbn = "Shohizeigaku"
                        errtxt = "Zai_Err_ShohizeigakuOver"
                    End If
                End If
            End If

            '分離チェックにかけるパラメータを作成する
            If Not stopFlg Then
                ' The shared shohizeiLogicShiwakeRow is overwritten for each voucher, so it holds
                ' only the row currently being checked. A missing account internal ID (not above
                ' zero) is passed as DBNull.
                shohizeiLogicShiwakeRow.DenpyoDate = row.DenpyoDate
                shohizeiLogicShiwakeRow.NKariKamokuNaibuID = If(row.KariKamokuNaibuID > 0, row.NKariKamokuNaibuID, DBNull.Value)
                shohizeiLogicShiwakeRow.NKariHojoNaibuID = row.NKariHojoNaibuID
                shohizeiLogicShiwakeRow.NKariBumonNaibuID = row.NKariBumonNaibuID
                ' Outside NormalImportMode, an input class of "1" is passed to the tax check as
                ' "2", and any other value is passed unchanged.
                shohizeiLogicShiwakeRow.NKariInputKbn = If(m_Mode = ModeType.NormalImportMode, row.NKariInputKbn _
                                                               , If(row.KariInputKbn = "1", "2", row.NKariInputKbn))
                shohizeiLogicShiwakeRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
                shohizeiLogicShiwakeRow.NKariKazeiKbn = row.NKariKazeiKbn
                shohizeiLogicShiwakeRow.NKariSeikyuKbn = row.NKariSeikyuKbn
                shohizeiLogicShiwakeRow.NKashiKamokuNaibuID = If(row.KashiKamokuNaibuID > 0, row.NKashiKamokuNaibuID, DBNull.Value)
                shohizeiLogicShiwakeRow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
                shohizeiLogicShiwakeRow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
                shohizeiLogicShiwakeRow.NKashiInputKbn = If(m_Mode = ModeType.NormalImportMode, row.NKashiInputKbn _
                                                                , If(row.KashiInputKbn = "1", "2", row.NKashiInputKbn))
                shohizeiLogicShiwakeRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
                shohizeiLogicShiwakeRow.NKashiKazeiKbn = row.NKashiKazeiKbn
                shohizeiLogicShiwakeRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn
                shohizeiLogicShiwakeRow.Kingaku = row.Kingaku

                Dim kazeiResult As Integer
                ' The tax class check returns a code, and each known code maps to the field and
                ' message it reports. Any other return value leaves stopFlg unset, so the voucher
                ' passes.
                kazeiResult = CallKazeiKbnErrCheckLogic(shohizeiLogicShiwakeDs, False)
                Select Case kazeiResult
                    Case 1, 12
                        stopFlg = True
                        errkbn = "KariInputKbn_Input"
                        errtxt = "Zai_Err_SyohizeiInputKbn"
                    Case 2, 13
                        stopFlg = True
                        errkbn = "KariZeiritsuKbn_Input"
                        errtxt = "Zai_Err_SyohizeiZeirituKbn"
                    Case 11
                        stopFlg = True
                        errkbn = "KariKazeiKbn_Input"
                        errtxt = "Zai_Err_SyohizeiKazeiKbn"
                    Case 14
                        stopFlg = True
                        errkbn = "KariSeikyuKbn_Input"
                        errtxt = "Zai_Err_SyohizeiSeikyuKbn"
                    Case 22
                        stopFlg = True
                        errkbn = "KashiInputKbn_Input"
                        errtxt = "Zai_Err_SyohizeiInputKbn"
                    Case 23
                        stopFlg = True
                        errkbn = "KashiZeiritsuKbn_Input"
                        errtxt = "Zai_Err_SyohizeiZeirituKbn"
                    Case 21
                        stopFlg = True
                        errkbn = "KashiKazeiKbn_Input"
                        errtxt = "Zai_Err_SyohizeiKazeiKbn"
                    Case 24
                        stopFlg = True
                        errkbn = "KashiSeikyuKbn_Input"
                        errtxt = "Zai_Err_SyohizeiSeikyuKbn"
                End Select
            End If

            If stopFlg Then
                ' The view is copied with its current filter so that the failing voucher can be
                ' found by its three-part unique key. The position of the match in this sorted
                ' copy is used as the grid's active row index.
                Dim viewDT As DataTable = _shiwakeView.ToTable
                Dim viewRows() As DataRow
                Try
                    viewRows = viewDT.Select(String.Format("UniqueKey='{0}' AND UniqueKeyNumber={1} AND UniqueKeySubNumber={2}",
                                                           row.UniqueKey,
                                                           row.UniqueKeyNumber,
                                                           row.UniqueKeySubNumber),
                                             "UniqueKey ASC,UniqueKeyNumberForSort ASC, UniqueKeyNumber ASC, UniqueKeySubNumber ASC")

                    'エラー枚数に数える
                    If viewRows.Length = 0 Then
                        '画面上から該当の仕訳がいなくなった場合は、エラーメッセージを表示するのではなく、取込エラー件数にのみ数える
                        RaiseEvent ImportCheckError(row.UniqueKey, row.UniqueKeyNumber, row.UniqueKeySubNumber, errtxt, errkbn)

                    Else
                        'エラーメッセージを表示する
                        dgdShiwakeDenpyo.ActiveMRowIndex = viewDT.Rows.IndexOf(viewRows(0))
                        ' After the message box, focus moves from the ImportFlg cell to the
                        ' failing column given by errkbn.
                        Me.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
                        UIUtil.ShowMessage(UserContext, errtxt, "", "", "", "", "", "")

                        dgdShiwakeDenpyo.ActiveCellKey = errkbn
                        dgdShiwakeDenpyo.Focus()

                    End If

                    ' The method returns at the first failing voucher, so later rows are not
                    ' checked. The Finally block still disposes of the copied table.
                    Return True

                Finally
                    If viewDT IsNot Nothing Then viewDT.Dispose()
                End Try

            End If
        Next

        ' False means every row still flagged passed all checks, including the case where no row
        ' is flagged.
        Return False

    End Function

    ''' <summary>
    ''' 仕訳データの取込
    ''' </summary>
    Public Function ExecuteShiwakeDataImport() As ZaiFw2ShiwakeListInputImportResultData
        ' The status starts as Cancel. A write routine can set it to Fail, which skips the balance
        ' recalculation, the notifications and the completion message.
        Dim result As ZaiFw2ShiwakeListInputImportResultData = New ZaiFw2ShiwakeListInputImportResultData()
        result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Cancel

        '仕訳伝票をDBに書き込む
        Dim ShiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData
        ShiwakeToCreateData = New ZaiFw2ShiwakeListInputControlLogicGW().GetShiwakeToCreateData(UserContext)

        ' The fintech UI logic object is created only when needed for receipt import, and an
        ' existing instance is reused.
        If m_Mode = ModeType.ReceiptImportMode AndAlso fintechUILogic Is Nothing Then
            fintechUILogic = New ZaiFwFintechUILogic
        End If

        ' The write, split, error and delete counters start at zero. The chosen import routine
        ' receives them together with lastDenpyoDate, and their values feed the completion
        ' message.
        Dim writeResult As shiwakeWriteResultInfo
        writeResult = Nothing
        writeResult.ShiwakeCount = 0
        writeResult.BunriCount = 0
        writeResult.ErrorCount = 0
        writeResult.DeleteCount = 0
        Dim lastDenpyoDate As Date = Date.MaxValue

        ' The Status text of every flagged row is cleared before writing, so each row's status
        ' reflects only this import run.
        For Each row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow In
            ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(x) x.ImportFlg = True)

            row.Status = String.Empty
        Next

        'レシートからの取込
        If m_Mode = ModeType.ReceiptImportMode Then
            ShiwakeDataImportForReceipt(result, ShiwakeToCreateData, writeResult, lastDenpyoDate)

            'スマートストレージ・スマート請求管理からの取込
        ElseIf m_Mode = ModeType.SmartStorageMode OrElse
               m_Mode = ModeType.SmartSeikyuKanriMode Then
            ShiwakeDataImportForShared(result, ShiwakeToCreateData, writeResult, lastDenpyoDate)

        Else
            ShiwakeDataImportForBankBillOne(result, ShiwakeToCreateData, writeResult, lastDenpyoDate)

        End If

        If result.Status <> ZaiFw2ShiwakeListInputImportResultData.StatusType.Fail Then
            ' Balances are recalculated only when lastDenpyoDate differs from Date.MinValue and a
            ' month row exists for that date. The recalculation runs up to that month, starting
            ' from the input start month in the basic info.
            If lastDenpyoDate <> Date.MinValue Then
                Dim rowTsuki As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukisuData(lastDenpyoDate)

                If rowTsuki IsNot Nothing Then
                    Dim zandakaCalcLogicGw As New ZaiFw2ZandakaCalcLogicGW()

                    '科目残高を再計算（仕訳画面の最終伝票月まで）
                    zandakaCalcLogicGw.ZandakaRecalcOnly(UserContext,
                                                         If(rowTsuki.KiKbn = 0, 13, rowTsuki.Tsuki), '期首月なら13月を指定するように
                                                         controlData.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki,
                                                         Nothing,
                                                         Nothing,
                                                         ZaiFwConst.ZandakaCalculateLogicKbn.Default)
                End If
            End If

            ' The multi-user update record is written only when at least one voucher was written.
            If ZaiFwUIUtil.IsMultiUserEnable AndAlso
                writeResult.ShiwakeCount <> 0 Then
                Dim logicGw As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW
                logicGw.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.MultiUser, "Extension", "", Nothing, Nothing)  ' 15:会計更新情報
            End If

            ' In receipt mode with multi-user enabled, the monthly selector data is updated with
            ' an empty list.
            If m_Mode = ModeType.ReceiptImportMode AndAlso ZaiFwUIUtil.IsMultiUserEnable Then
                Dim logicGw As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW
                logicGw.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
            End If

            '完了メッセージを表示する
            Dim dret As DialogResult
            ' For example, with 8 written, 2 split and 1 deleted, COUNT is "10". BUNRI carries the
            ' split note, a line break and then the deletion note. ERRORINFO stays empty when
            ' there were no errors.
            dret = UIUtil.ShowMessage(UserContext, "Zai_Con_ImportComplete",
                                   "COUNT", (writeResult.ShiwakeCount + writeResult.BunriCount).ToString,
                                   "BUNRI", If(writeResult.BunriCount = 0, "",
                                               String.Format("(内、{0}枚は税額仕訳に分離)", writeResult.BunriCount)) & If(writeResult.BunriCount <> 0 AndAlso writeResult.DeleteCount <> 0, ControlChars.NewLine, "") & If(writeResult.DeleteCount = 0, "",
                                               String.Format("{0}枚を削除しました。", writeResult.DeleteCount)),
                                   "ERRORINFO", If(writeResult.ErrorCount = 0, "",
                                                         String.Format("{0}枚が取込エラーでした。", writeResult.ErrorCount)))

            ' Only a Yes answer to the completion message returns Success. Any other answer
            ' returns Cancel, even though the vouchers were already written.
            If dret = DialogResult.Yes Then
                result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Success
            Else
                result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Cancel
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' データの再読込み
    ''' </summary>
    Public Sub ReloadData()
        Dim ret As ZaiFw2ShiwakeListInputControlData

        ' Fresh copies of the master tables are fetched through the gateway. Each is copied into
        ' the existing controlData tables by Clear then Merge, so the same table objects stay in
        ' place for code that holds them.
        ret = New ZaiFw2ShiwakeListInputControlLogicGW().ReloadShiwakeListInputControlData(UserContext)

        controlData.KomonsakiData.M_CmmKomonsakiInfo.Clear()
        controlData.KomonsakiData.M_CmmKomonsakiInfo.Merge(ret.KomonsakiData.M_CmmKomonsakiInfo)

        controlData.KomonsakiEarlyShohizeiData.M_CmmKomonsakiEarlyShohizeiInfo.Clear()
        controlData.KomonsakiEarlyShohizeiData.M_CmmKomonsakiEarlyShohizeiInfo.Merge(ret.KomonsakiEarlyShohizeiData.M_CmmKomonsakiEarlyShohizeiInfo)

        controlData.BasicInfoData.M_ZaiBasicInfo.Clear()
        controlData.BasicInfoData.M_ZaiBasicInfo.Merge(ret.BasicInfoData.M_ZaiBasicInfo)

        controlData.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki.Clear()
        controlData.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki.Merge(ret.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki)

        controlData.TsukisuData.C_ZaiTsukisu.Clear()
        controlData.TsukisuData.C_ZaiTsukisu.Merge(ret.TsukisuData.C_ZaiTsukisu)

        ' SetLoadData runs only after all five tables are refreshed, so it sees the reloaded basic
        ' info, confirmed months and month data.
        SetLoadData()

    End Sub

#End Region


End Class
