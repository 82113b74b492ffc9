' Two pre-save checks for the balance input form, each returning True only when a mismatch is
' found and the user answers Yes to the warning, and False otherwise, including when nothing
' differs. Both first build the same list of month counts from whichever grid is visible and the
' sheet's data pattern. They then send that list, with the form's balance data, to
' ZaiMsZandakaKeiLogicGW. Any mismatch the gateway reports becomes message parameters for the
' confirmation dialog.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsZandakaInput

#Region "定数"
#End Region

#Region "フィールド"
#End Region

#Region "初期表示用のメソッド"
#End Region

#Region "内部処理"
#End Region

#Region "チェック系"

#Region "貸借金額チェック"
    ''' <summary>
    ''' 残高データの貸借金額が等しいかチェックする。
    ''' </summary>
    ''' <returns>True;更新する、False;更新しない</returns>
    Private Function CheckKariKashiSagaku() As Boolean

        Dim zaiMsZandakaKariKashiSumDatas() As ZaiMsZandakaKariKashiSumData
        Dim karikataZandakaGakuSum As Decimal
        Dim kashikataZandakaGakuSum As Decimal
        Dim sa As Decimal
        Dim tsuki As Integer
        Dim tsukisus() As Integer
        ' In the single-month grid, one month count is checked, chosen by sheetDataPattern; any
        ' other pattern leaves the element at 0. If neither grid is visible, tsukisus stays
        ' Nothing when it is passed on.
        If Me.dgdKamokuZandakaTsuki.Visible Then
            ReDim tsukisus(0)
            If Me.sheetDataPattern = 1 Then
                tsukisus(0) = 0
            ElseIf Me.sheetDataPattern = 2 Then
                tsukisus(0) = Me.shiwakeInputKaishiTsukisu - 1
            ElseIf Me.sheetDataPattern = 3 Then
                tsukisus(0) = GetTsukisu(Me.uclKeikaTsuki.Value)
            End If
        ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
            ' Fourteen slots hold month 0, up to twelve enabled month columns and KessanTsuki.
            ' With months 1 to 3 enabled, the list is {0,1,2,3,KessanTsuki}, count ends at 4 and
            ' the array is trimmed to length 5.
            ReDim tsukisus(13)
            Dim count As Integer = 0
            tsukisus(count) = 0
            count += 1
            For tsukiIndex As Integer = 0 To 11
                ' Month columns start at column index 3, so column 3 + n maps to month count n +
                ' 1.
                If Me.shtKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled Then
                    tsukisus(count) = tsukiIndex + 1
                    count += 1
                End If
            Next

            tsukisus(count) = KessanTsuki
            ReDim Preserve tsukisus(count)

        End If

        Dim w As New ZaiMsZandakaKeiLogicGW
        ' The gateway returns one debit/credit total entry per month count it evaluates.
        zaiMsZandakaKariKashiSumDatas = w.KariKashiGokeiCalc(Me.UserContext, Me.cKamokuZandakaData, tsukisus)

        CheckKariKashiSagaku = False
        For i As Integer = 0 To zaiMsZandakaKariKashiSumDatas.Length - 1
            ' The difference and both totals go through CutDecimal with 13-digit bounds before
            ' they are compared or shown.
            sa = DecimalUtil.CutDecimal(zaiMsZandakaKariKashiSumDatas(i).KarikataZandakaGakuSum - zaiMsZandakaKariKashiSumDatas(i).KashikataZandakaGakuSum, _
                                        9999999999999D, -9999999999999D)

            ' Only the first month with a nonzero difference is reported, because the loop exits
            ' there.
            If sa <> 0 Then
                tsuki = GetTsuki(zaiMsZandakaKariKashiSumDatas(i).Tsukisu)
                karikataZandakaGakuSum = DecimalUtil.CutDecimal(zaiMsZandakaKariKashiSumDatas(i).KarikataZandakaGakuSum, 9999999999999D, -9999999999999D)
                kashikataZandakaGakuSum = DecimalUtil.CutDecimal(zaiMsZandakaKariKashiSumDatas(i).KashikataZandakaGakuSum, 9999999999999D, -9999999999999D)
                CheckKariKashiSagaku = True
                Exit For
            End If
        Next i

        If CheckKariKashiSagaku Then
            ' Totals are formatted with thousands separators and padded to 18 characters so the
            ' two figures line up in the message.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DifferenceZandaka", _
                                      "Tsuki", tsuki.ToString, _
                                      "Kari", Format(karikataZandakaGakuSum, "#,###,###,###,##0").PadLeft(18), _
                                      "Kashi", Format(kashikataZandakaGakuSum, "#,###,###,###,##0").PadLeft(18)) = DialogResult.Yes Then

                Return True
            End If
        End If

        Return False

    End Function
#End Region

#Region "科目単体金額・補助科目残高金額合計チェック"
    ''' <summary>
    ''' 科目単体金額・補助科目残高金額合計をチェックする。
    ''' </summary>
    ''' <returns>True;更新する、False;更新しない</returns>
    Private Function CheckKamokuSagaku() As Boolean

        Dim errorData As ZaiMsZandakaKamokuSagakuCheckErrorData

        ' The month-count list is built exactly as in CheckKariKashiSagaku, so both checks cover
        ' the same months.
        Dim tsukisus() As Integer
        If Me.dgdKamokuZandakaTsuki.Visible Then
            ReDim tsukisus(0)
            If Me.sheetDataPattern = 1 Then
                tsukisus(0) = 0
            ElseIf Me.sheetDataPattern = 2 Then
                tsukisus(0) = Me.shiwakeInputKaishiTsukisu - 1
            ElseIf Me.sheetDataPattern = 3 Then
                tsukisus(0) = GetTsukisu(Me.uclKeikaTsuki.Value)
            End If
        ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
            ReDim tsukisus(13)
            Dim count As Integer = 0
            tsukisus(count) = 0
            count += 1
            For tsukiIndex As Integer = 0 To 11
                If Me.shtKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled Then
                    tsukisus(count) = tsukiIndex + 1
                    count += 1
                End If
            Next

            tsukisus(count) = KessanTsuki
            ReDim Preserve tsukisus(count)

        End If

        Dim w As New ZaiMsZandakaKeiLogicGW
        errorData = w.CheckKamokuHojoSagaku(Me.UserContext, Me.cKamokuZandakaData, tsukisus)

        ' A Nothing result from the gateway means no account differs, and the method then returns
        ' False without prompting.
        If Not errorData Is Nothing Then
            Dim kanjoZandaka As Decimal
            Dim hojoZandakaSum As Decimal
            kanjoZandaka = DecimalUtil.CutDecimal(errorData.KanjoZandaka, 9999999999999D, -9999999999999D)
            hojoZandakaSum = DecimalUtil.CutDecimal(errorData.HojoZandakaSum, 9999999999999D, -9999999999999D)

            Dim parameters() As MessageParameter
            ' Five placeholders fill the message: the month, the account code, its display name,
            ' the account's own balance and the summed sub-account balances.
            ReDim parameters(4)
            parameters(0) = New MessageParameter()
            parameters(0).Parameter = "Tsuki"
            parameters(0).ChangeString = GetTsuki(errorData.Tsukisu).ToString
            parameters(1) = New MessageParameter()
            parameters(1).Parameter = "KamokuCode"
            parameters(1).ChangeString = errorData.ErrorKamokuCode.ToString
            parameters(2) = New MessageParameter()
            parameters(2).Parameter = "HyojiName"
            parameters(2).ChangeString = errorData.ErrorHyojiName
            parameters(3) = New MessageParameter()
            parameters(3).Parameter = "Kanjo"
            parameters(3).ChangeString = Format(kanjoZandaka, "#,###,###,###,##0").PadLeft(18)

            parameters(4) = New MessageParameter()
            parameters(4).Parameter = "Hojo"
            parameters(4).ChangeString = Format(hojoZandakaSum, "#,###,###,###,##0").PadLeft(18)

            ' The gateway supplies the message ID, so the dialog text depends on the kind of
            ' mismatch it found.
            If UIUtil.ShowMessage(Me.UserContext, errorData.MessageID, parameters) = DialogResult.Yes Then
                Return True
            End If
        End If

        Return False

    End Function
#End Region

#End Region

End Class
