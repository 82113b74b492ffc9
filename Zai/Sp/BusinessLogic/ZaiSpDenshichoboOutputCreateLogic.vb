' Builds the rows of the electronic ledger output from journal-entry change history and master
' change history. CreateReportData fetches both histories through ZaiSpDenshiChoboHistoryDac and
' walks the entry rows in groups of consecutive SerialNumber. For each history row, SetData builds
' a detached output row, and OutRecord numbers it and adds it when it passes the operation-date
' filter. Within one serial number, changes inside a day window are merged into one pending row,
' which is written once the window or the settlement cutoff is passed, or when the serial changes.
' MasterSetData copies master history and gives each row a group number, and ZaiSpDenshiChoboLogic
' offers plain reads through the same DAC.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

''' <summary>
''' 電子帳簿出力ロジック
''' </summary>
Public Class ZaiSpDenshiChoboOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase
    ''' <summary>
    ''' 比較対象項目リスト
    ''' </summary>
    Private comparelist() As String = {
        "DeleteKbn",
        "DenpyoNumber",
        "DenpyoDateEra",
        "DenpyoDateYear",
        "DenpyoDateMonthDay",
        "DenpyoDate",
        "KariCode",
        "KariName",
        "KariKamokuCode",
        "KariKamokuName",
        "KariHojoCode",
        "KariHojoName",
        "KariBumonCode",
        "KariBumonName",
        "KariInputKbnName",
        "KariZeiritsu",
        "KariKazeiKbn",
        "KariSeikyuKbnName",
        "KashiCode",
        "KashiName",
        "KashiKamokuCode",
        "KashiKamokuName",
        "KashiHojoCode",
        "KashiHojoName",
        "KashiBumonCode",
        "KashiBumonName",
        "KashiInputKbnName",
        "KashiZeiritsu",
        "KashiKazeiKbn",
        "KashiSeikyuKbnName",
        "Kingaku",
        "Shohizeigaku",
        "Tekiyo",
        "InvoceAddName",
        "Kessan"
    }

    ''' <summary>
    ''' Shared by SetData and MasterSetData to split operation dates into era, year, month and day
    ''' parts.
    ''' </summary>
    Dim dateUtility As New DateUtil


    ''' <summary>
    ''' historyNonOutputPeriodKbn is parsed with CInt as a day count, so it must hold an integer
    ''' string. Within one serial number, a later change no more than that many days after the
    ''' serial's first operation only updates the pending row and adds no new row. The result also
    ''' carries flags telling whether each output table has rows.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal denshiChoboInputData As ZaiSpDenshiChoboInputData, historyNonOutputPeriodKbn As String) As ZaiSpDenshiChoboResultData

        Dim resultDs As New ZaiSpDenshiChoboResultData()

        '履歴伝票情報を取得する
        Dim dac As New ZaiSpDenshiChoboHistoryDac()

        Dim historyDenpyoDs As New CZaiSpHistoryDenpyoData
        Dim historyMasterDs As New CZaiSpHistoryMasterData

        '帳票スタイル情報の取得
        resultDs.outputStyleDs = New ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        '月数情報の取得
        Dim monthInfoDs As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, 1)
        '履歴伝票情報を取得する
        If denshiChoboInputData.IsShiwakeOutput Then
            historyDenpyoDs = dac.GetHistoryOutputData(userContext, denshiChoboInputData)
        End If
        If denshiChoboInputData.IsMasterOutput Then
            historyMasterDs = dac.GeHistorytMasterOutputData(userContext, denshiChoboInputData)
        End If

        Dim historyDenpyoOutputDs = New CZaiSpHistoryDenpyoOutData
        ' Sequence number within one serial number; it is reset at each new serial and advanced by
        ' OutRecord only when a row is really added.
        Dim renban As Integer = 0
        ' Delete flag of the previous history row; it decides whether a pending row is dropped and
        ' whether SetData labels the next row as 削除戻し.
        Dim beforeDelKbn As Boolean = False
        Dim beforeSerialNum As Integer = 0
        ' Pending output row for the current serial, not yet in the table; later in-window changes
        ' overwrite its compared fields.
        Dim beforeRows As CZaiSpHistoryDenpyoOutData.C_ZaiSpHistoryDenpyoOutRow
        ' Operation date of the first row of the current serial; the day window is measured from
        ' it, and later rows never move it.
        Dim beforeOpeDate As Date
        ' Compared field values of the previous row handled on the write path, used to skip rows
        ' that change nothing.
        Dim beforeDenpyoArrays As New List(Of String)
        ' Computed once from the first row of a serial, so when it is True every later row of that
        ' serial takes the write path.
        Dim isAfterKessan As Boolean = False

        If denshiChoboInputData.IsShiwakeOutput AndAlso historyDenpyoDs.C_ZaiSpHistoryDenpyo.Count > 0 Then

            ' A group is detected only by a change from the previous row's SerialNumber, so rows
            ' must arrive ordered by serial; a serial that reappears later starts a new group.
            For Each row As CZaiSpHistoryDenpyoData.C_ZaiSpHistoryDenpyoRow In historyDenpyoDs.C_ZaiSpHistoryDenpyo.Rows


                If row.SerialNumber <> beforeSerialNum Then
                    ' The previous serial's pending row is written unless that serial's last
                    ' history row carried the delete flag; before the first row beforeSerialNum is
                    ' 0 and nothing is pending.
                    If beforeSerialNum <> 0 And beforeRows IsNot Nothing Then
                        If Not beforeDelKbn Then
                            OutRecord(historyDenpyoOutputDs, beforeRows, beforeOpeDate, denshiChoboInputData.opeDataFrom, denshiChoboInputData.opeDataTo, renban)
                        End If
                        beforeRows = Nothing
                    End If
                    ' The first row of a serial is built with beforeDelKbn False, so an ActionKbn
                    ' other than 0 or 2 is labeled as a correction, never as 削除戻し.
                    beforeRows = SetData(historyDenpyoOutputDs, row, False)
                    beforeSerialNum = row.SerialNumber
                    beforeOpeDate = row.OpeDate
                    beforeDelKbn = row.DeleteKbn
                    '決算チェック
                    Dim tsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
                    ' Takes the first month row whose KikanFrom..KikanTo range holds the entry
                    ' date.
                    For Each mrow As CZaiTsukisuData.C_ZaiTsukisuRow In monthInfoDs.C_ZaiTsukisu
                        If mrow.KikanFrom <= row.DenpyoDate AndAlso row.DenpyoDate <= mrow.KikanTo Then
                            tsukiRow = mrow
                            Exit For
                        End If
                    Next
                    If tsukiRow IsNot Nothing Then
                        ' The cutoff is one day before the date two months after the day after
                        ' KikanTo. If KikanTo is the last day of month M, this gives the last day
                        ' of month M+2, and an operation on any later day counts as after
                        ' settlement; the time of day is ignored.
                        isAfterKessan = (DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 2, DateAdd(DateInterval.Day, 1, tsukiRow.KikanTo))) < row.OpeDate.Date)
                    Else
                        ' With no matching month row, any operation later than the entry date,
                        ' time included, counts as after settlement.
                        isAfterKessan = (row.DenpyoDate < row.OpeDate)
                    End If

                    '連番の初期化
                    renban = 0
                Else
                    ' Takes the write path when the change falls past the day window or the serial
                    ' is after settlement; otherwise the change is folded into the pending row.
                    If row.OpeDate > beforeOpeDate.AddDays(CInt(historyNonOutputPeriodKbn)) OrElse isAfterKessan Then
                        '前回データ出力してから指定日数を超える、または決算月をまたがる場合、再度出力を行う
                        If beforeRows IsNot Nothing Then
                            '前回データを出力する
                            OutRecord(historyDenpyoOutputDs, beforeRows, beforeOpeDate, denshiChoboInputData.opeDataFrom, denshiChoboInputData.opeDataTo, renban)
                            '前回データの比較項目を再編集
                            beforeDenpyoArrays.Clear()
                            ' Keeps the values of the row just written. DeleteKbn, the Kari and
                            ' Kashi fields, the amounts, Tekiyo and Kessan are compared, but
                            ' OpeDate, OpeNaiyo, UserID and SerialNumber are not, so a change that
                            ' touches only those is not written.
                            For Each rowstr As String In comparelist
                                beforeDenpyoArrays.Add(NullReplace.NStr(beforeRows.Item(rowstr)))
                            Next
                            beforeRows = Nothing
                        End If

                        ' Passing the previous row's delete flag labels a correction that follows
                        ' a deleted row as 削除戻し.
                        Dim addRow = SetData(historyDenpyoOutputDs, row, beforeDelKbn)

                        Dim comparrows As New List(Of String)
                        For Each rowstr As String In comparelist
                            comparrows.Add(NullReplace.NStr(addRow.Item(rowstr)))
                        Next

                        ' Written with its own operation date only when at least one compared
                        ' value differs; for example, a re-save with identical values past the
                        ' window adds nothing.
                        If Not comparrows.SequenceEqual(beforeDenpyoArrays) Then
                            OutRecord(historyDenpyoOutputDs, addRow, row.OpeDate, denshiChoboInputData.opeDataFrom, denshiChoboInputData.opeDataTo, renban)
                        End If
                        ' Replaced even when nothing was written, so each row is compared with the
                        ' row just before it on this path.
                        beforeDenpyoArrays = comparrows
                    Else

                        ' Within the window, only the compared fields of the pending row take the
                        ' new values. Its operation date, OpeNaiyo and UserID stay those of the
                        ' first change, and addRow itself is never added to the table.
                        Dim addRow = SetData(historyDenpyoOutputDs, row, beforeDelKbn)
                        For Each rowstr As String In comparelist
                            beforeRows.Item(rowstr) = addRow.Item(rowstr)
                        Next
                    End If
                End If

                ' Set for every row, so at a serial change and after the loop it holds the last
                ' row of the serial.
                beforeDelKbn = row.DeleteKbn

            Next

            ' Flushes the last serial's pending row under the same delete rule used at a serial
            ' change.
            If beforeRows IsNot Nothing Then
                '前回データを出力する
                If Not beforeDelKbn Then
                    OutRecord(historyDenpyoOutputDs, beforeRows, beforeOpeDate, denshiChoboInputData.opeDataFrom, denshiChoboInputData.opeDataTo, renban)
                End If
            End If



        End If

        Dim historyMasterOutputDs = New CZaiSpHistoryMasterOutData

        ' Master history is copied row by row, without the day-window merging used for entries.
        If denshiChoboInputData.IsMasterOutput AndAlso historyMasterDs.C_ZaiSpHistoryMaster.Count > 0 Then

            historyMasterOutputDs = MasterSetData(historyMasterDs, historyMasterOutputDs)


        End If

        resultDs.historyDenpyoOutData = historyDenpyoOutputDs
        resultDs.historyMasterOutData = historyMasterOutputDs


        ' A disabled output also yields False here, because its table stays empty.
        If historyDenpyoOutputDs.C_ZaiSpHistoryDenpyoOut.Count.Equals(0) Then
            resultDs.canOutputDenpyoData = False
        Else
            resultDs.canOutputDenpyoData = True
        End If

        If historyMasterOutputDs.C_ZaiSpHistoryMasterOut.Count.Equals(0) Then
            resultDs.canOutputMasterData = False
        Else
            resultDs.canOutputMasterData = True
        End If

        Return resultDs



    End Function

#Region "履歴情報取り込み用"
    ''' <summary>
    ''' Creates a detached output row from one history row, and the caller decides whether to add it
    ''' through OutRecord or only copy fields from it. beforeDelKbn matters only when ActionKbn is
    ''' neither "0" nor "2".
    ''' </summary>
    Public Function SetData(ByVal denpyoOutDs As CZaiSpHistoryDenpyoOutData, ByVal dRow As CZaiSpHistoryDenpyoData.C_ZaiSpHistoryDenpyoRow, beforeDelKbn As Boolean) As CZaiSpHistoryDenpyoOutData.C_ZaiSpHistoryDenpyoOutRow

        Dim newRow = denpyoOutDs.C_ZaiSpHistoryDenpyoOut.NewC_ZaiSpHistoryDenpyoOutRow
        ' Example: era year 5, month 4, day 1 formats as two full-width spaces, then " 5. 4. 1", a
        ' CrLf and the HH:mm:ss time; era year 1 prints as 元.
        Dim opeEraYmd = dateUtility.ToJapaneseEra(dRow.OpeDate)
        newRow.OpeDateEra = opeEraYmd.Era
        '年月日を設定する
        newRow.OpeDate = String.Format("　　{0}.{1}.{2}{3}{4}",
                                                  If(opeEraYmd.Year = 1, "元", opeEraYmd.Year.ToString.PadLeft(2)),
                                                  opeEraYmd.Month.ToString.PadLeft(2),
                                     opeEraYmd.Day.ToString.PadLeft(2),
                                     vbCrLf, dRow.OpeDate.ToString("HH:mm:ss"))

        '操作内容を設定する
        '操作区分０の場合、
        '１、２：追加、３：追加(変換)
        '４：追加(減価)
        '１４：追加(取込)
        If dRow.ActionKbn = "0" Then
            ' Each Select has a Case Else, so a function code not listed falls back to the plain
            ' label for the action and OpeNaiyo is never left empty.
            Select Case dRow.ActionKinoKbn
                Case "00", "01", "02", "03"
                    newRow.OpeNaiyo = "追加"
                Case "04"
                    newRow.OpeNaiyo = "追加:減価"
                Case "14"
                    newRow.OpeNaiyo = "追加:取込"
                Case Else
                    newRow.OpeNaiyo = "追加"
            End Select
            '操作区分２の場合、
            '１２：削除
            '１５：重複
            '１４：取込
            ' ５：分散
        ElseIf dRow.ActionKbn = "2" Then
            Select Case dRow.ActionKinoKbn
                Case "12"
                    newRow.OpeNaiyo = "削除:消去"
                Case "15"
                    newRow.OpeNaiyo = "削除:重複"
                Case "14"
                    newRow.OpeNaiyo = "削除:取込"
                Case "05"
                    newRow.OpeNaiyo = "削除:分散"
                Case Else
                    newRow.OpeNaiyo = "削除"
            End Select
        Else
            ' Any other ActionKbn is a correction, unless the previous row of the same serial was
            ' deleted, in which case it is labeled 削除戻し.
            If beforeDelKbn Then
                newRow.OpeNaiyo = "削除戻し"
            Else
                '機能区分
                '０：訂正
                '１：訂正(編集)
                '２：訂正(編集)(科目)
                '１０：訂正(No...勘定科目以外)
                '１１：訂正(置換)
                '１３：訂正(課税)
                Select Case dRow.ActionKinoKbn
                    Case "00", "01", "02"
                        newRow.OpeNaiyo = "訂正"
                    Case "10"
                        newRow.OpeNaiyo = "訂正:No"
                    Case "11"
                        newRow.OpeNaiyo = "訂正:置換"
                    Case "13"
                        newRow.OpeNaiyo = "訂正:課税"
                    Case Else
                        newRow.OpeNaiyo = "訂正"

                End Select
            End If
        End If

        newRow.SerialNumber = dRow.SerialNumber
        newRow.DeleteKbn = dRow.DeleteKbn
        newRow.DenpyoNumber = dRow.DenpyoNumber
        newRow.DenpyoDateEra = dRow.DenpyoDateEra
        newRow.DenpyoDateYear = dRow.DenpyoDateYear
        newRow.DenpyoDateMonthDay = dRow.DenpyoDateMonthDay
        newRow.DenpyoDate = dRow.DenpyoDate

        ' KariCode and KariName stack the kamoku value, then the hojo value and then the bumon
        ' value, each added only when its code is not null and each separated by CrLf. With hojo
        ' only, KariCode is the kamoku code, a CrLf, then the hojo code.
        newRow.KariCode = dRow.KariKamokuCode.ToString
        newRow.KariName = dRow.KariKamokuName
        If Not dRow.IsKariHojoCodeNull Then
            newRow.KariCode &= vbCrLf & dRow.KariHojoCode
            newRow.KariName &= vbCrLf & dRow.KariHojoName
        End If
        If Not dRow.IsKariBumonCodeNull Then
            newRow.KariCode &= vbCrLf & dRow.KariBumonCode
            newRow.KariName &= vbCrLf & dRow.KariBumonName
        End If

        newRow.KariKamokuCode = dRow.KariKamokuCode
        newRow.KariKamokuName = dRow.KariKamokuName
        newRow.KariHojoCode = dRow.KariHojoCode
        newRow.KariHojoName = dRow.KariHojoName
        newRow.KariBumonCode = dRow.KariBumonCode
        newRow.KariBumonName = dRow.KariBumonName
        newRow.KariInputKbnName = dRow.KariInputKbnName
        newRow.KariZeiritsu = dRow.KariZeiritsu
        newRow.KariKazeiKbn = dRow.KariKazeiKbn
        newRow.KariSeikyuKbnName = dRow.KariSeikyuKbnName

        ' The same stacking is applied to the Kashi side.
        newRow.KashiCode = dRow.KashiKamokuCode.ToString
        newRow.KashiName = dRow.KashiKamokuName
        If Not dRow.IsKashiHojoCodeNull Then
            newRow.KashiCode &= vbCrLf & dRow.KashiHojoCode
            newRow.KashiName &= vbCrLf & dRow.KashiHojoName
        End If
        If Not dRow.IsKashiBumonCodeNull Then
            newRow.KashiCode &= vbCrLf & dRow.KashiBumonCode
            newRow.KashiName &= vbCrLf & dRow.KashiBumonName
        End If

        newRow.KashiKamokuCode = dRow.KashiKamokuCode
        newRow.KashiKamokuName = dRow.KashiKamokuName
        newRow.KashiHojoCode = dRow.KashiHojoCode
        newRow.KashiHojoName = dRow.KashiHojoName
        newRow.KashiBumonCode = dRow.KashiBumonCode
        newRow.KashiBumonName = dRow.KashiBumonName
        newRow.KashiInputKbnName = dRow.KashiInputKbnName
        newRow.KashiZeiritsu = dRow.KashiZeiritsu
        newRow.KashiKazeiKbn = dRow.KashiKazeiKbn
        newRow.KashiSeikyuKbnName = dRow.KashiSeikyuKbnName

        newRow.Kingaku = dRow.Kingaku
        ' A null tax amount is set as null explicitly instead of being read from the source row.
        If dRow.IsShohizeigakuNull Then
            newRow.SetShohizeigakuNull()
        Else
            newRow.Shohizeigaku = dRow.Shohizeigaku
        End If
        newRow.Tekiyo = dRow.Tekiyo
        newRow.InvoceAddName = dRow.InvoceAddName
        newRow.Kessan = dRow.Kessan

        newRow.UserID = dRow.UserID

        Return newRow
    End Function


    ''' <summary>
    ''' Adds the row and gives it the next renban only when the operation date, without its time,
    ''' lies in fromDate..toDate inclusive; when both bounds equal the default Date value, no filter
    ''' applies. renban is ByRef, so the caller's counter follows each added row, and a skipped row
    ''' takes no number.
    ''' </summary>
    Private Sub OutRecord(denpyoOutDs As CZaiSpHistoryDenpyoOutData,
                          addRow As CZaiSpHistoryDenpyoOutData.C_ZaiSpHistoryDenpyoOutRow,
                          opeDate As Date,
                          fromDate As Date, toDate As Date, ByRef renban As Integer)
        opeDate = opeDate.Date
        If fromDate = New Date() AndAlso toDate = New Date() Then
            renban = renban + 1
            addRow.Renban = renban
            denpyoOutDs.C_ZaiSpHistoryDenpyoOut.AddC_ZaiSpHistoryDenpyoOutRow(addRow)
        Else
            If opeDate >= fromDate AndAlso opeDate <= toDate Then
                renban = renban + 1
                addRow.Renban = renban
                denpyoOutDs.C_ZaiSpHistoryDenpyoOut.AddC_ZaiSpHistoryDenpyoOutRow(addRow)
            End If
        End If
    End Sub

    ''' <summary>
    ''' マスタ履歴出力用
    ''' </summary>
    Public Function MasterSetData(ByVal masterDs As CZaiSpHistoryMasterData, ByVal masterOutDs As CZaiSpHistoryMasterOutData) As CZaiSpHistoryMasterOutData
        ' DataNo grows when MasterKbn or any of the three NaibuID values differs from the previous
        ' row's, or when the key is unchanged but the previous ActionKbn was "02" and this one is
        ' "00". Example: keys A, A, B, B (the last with 02), then B with 00, with no earlier 02,
        ' give 1, 1, 2, 2, 3.
        Dim renban As Integer = 0
        Dim currentValue As New List(Of String)
        Dim beforeValue As New List(Of String)
        Dim beforeKbn As String
        ' Every master row is added to the output; none is filtered or merged here.
        For Each row As CZaiSpHistoryMasterData.C_ZaiSpHistoryMasterRow In masterDs.C_ZaiSpHistoryMaster.Rows
            Dim newRow = masterOutDs.C_ZaiSpHistoryMasterOut.NewC_ZaiSpHistoryMasterOutRow
            currentValue.Clear()
            currentValue.Add(row.MasterKbn)
            currentValue.Add(row.KamokuNaibuID.ToString)
            currentValue.Add(row.HojoNaibuID.ToString)
            currentValue.Add(row.BumonNaibuID.ToString)

            ' On the first row beforeValue is empty, so DataNo starts at 1 and beforeKbn is set
            ' before it is ever read.
            If Not currentValue.SequenceEqual(beforeValue) Then
                renban = renban + 1
            ElseIf beforeKbn = "02" AndAlso row.ActionKbn = "00" Then
                renban = renban + 1
            End If
            beforeValue.Clear()
            beforeValue.AddRange(currentValue)
            beforeKbn = row.ActionKbn

            newRow.OpeMasterShurui = row.OpeMasterShurui
            newRow.DataNo = renban
            ' Same era formatting as SetData, but with a space instead of a CrLf before the time.
            Dim opeEraYmd = dateUtility.ToJapaneseEra(row.OpeDate)
            newRow.OpeGengo = opeEraYmd.Era
            '年月日を設定する
            newRow.OpeDate = String.Format("　　{0}.{1}.{2} {3}",
                                                      If(opeEraYmd.Year = 1, "元", opeEraYmd.Year.ToString.PadLeft(2)),
                                                      opeEraYmd.Month.ToString.PadLeft(2),
                                         opeEraYmd.Day.ToString.PadLeft(2),
                                         row.OpeDate.ToString("HH:mm:ss"))
            newRow.OpeNaiyo = row.OpeNaiyo
            newRow.KamokuNaibuID = row.KamokuNaibuID
            newRow.HojoNaibuID = row.HojoNaibuID
            newRow.BumonNaibuID = row.BumonNaibuID
            newRow.Code = row.Code
            newRow.Name = row.Name
            newRow.UserID = row.UserID
            masterOutDs.C_ZaiSpHistoryMasterOut.AddC_ZaiSpHistoryMasterOutRow(newRow)


        Next

        Return masterOutDs

    End Function
#End Region

End Class

''' <summary>
''' Thin read wrappers: each call creates a new ZaiSpDenshiChoboHistoryDac and returns its result
''' unchanged.
''' </summary>
Public Class ZaiSpDenshiChoboLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase


    ''履歴主データ
    Public Function GetHistoryMaster(ByVal userContext As Framework.Data.UserContextData, ByVal denshiChoboInputData As ZaiSpDenshiChoboInputData) As CZaiSpHistoryMasterData
        Return New DataAccess.ZaiSpDenshiChoboHistoryDac().GeHistorytMasterOutputData(userContext, denshiChoboInputData)
    End Function

    ''履歴伝票
    Public Function GetHistoryDenpyo(ByVal userContext As Framework.Data.UserContextData, ByVal denshiChoboInputData As ZaiSpDenshiChoboInputData) As CZaiSpHistoryDenpyoData
        '履歴伝票情報を取得する
        Return New DataAccess.ZaiSpDenshiChoboHistoryDac().GetHistoryOutputData(userContext, denshiChoboInputData)
    End Function

    ''作業者情報
    Public Function SelectSousaUserList(userContext As Framework.Data.UserContextData) As DataSet
        Return New DataAccess.ZaiSpDenshiChoboHistoryDac().SelectSousaUserList(userContext)
    End Function

End Class
