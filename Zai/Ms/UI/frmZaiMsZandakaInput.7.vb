' Turns the balance records held in the form's cKamokuZandakaData table into two outgoing
' datasets, one for account balances and one for sub-account balances, and hands both to the
' ZaiMsZandakaInputBusinessLogicGW gateway. UpdateKamokuZandaka reads the period kind from
' cboKiKbn and drops records that carry no nonzero amount in the checked columns. It sends each
' remaining record to one of the two datasets according to whether its HojoNaibuID is null. It
' works through form-level state: zandakaInputResultData collects everything sent, basicInfoData
' is changed only in one case, and KessanTsuki supplies the month written into it. The gateway is
' called once, after the loop over all records has finished.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Drawing.Printing

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Infragistics.Win.UltraWinTree

''' <summary>
''' 残高取込インターフェースDTOに格納するメソッドの定義
''' </summary>
Partial Public Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "残高取込インターフェース"
    ''' <summary>
    ''' 科目残高テーブルを更新します。
    ''' </summary>
    Private Sub UpdateKamokuZandaka(ByVal isYokukiWrite As Boolean)

        ' Requires an item selected in cboKiKbn whose Value is a boxed Integer; with no selection
        ' the DirectCast yields Nothing and reading Value fails before anything is built.
        Dim selectedKiKbn As Integer = DirectCast(DirectCast(cboKiKbn.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer)
        ' The same period kind is stamped on the result object here and on every row created
        ' below, which the filter after the loop relies on.
        zandakaInputResultData.KiKbn = selectedKiKbn

        ' New datasets on each call, so rows from an earlier call are not carried over; both are
        ' attached and sent even if they end up empty.
        Dim kamokuZandaka As New ZaiKamokuZandakaData
        Dim hojoZandaka As New ZaiHojoZandakaData

        ' Positions of the first and last amount columns; the scan below covers every column
        ' between them inclusive, so it depends on the column order of C_ZaiKamokuZandaka.
        Dim kishuColumnIndex As Integer
        Dim zandaka13ColumnIndex As Integer
        ' Columns are located by name rather than by fixed position; if either name is absent its
        ' index stays 0.
        For columnIndex As Integer = 0 To cKamokuZandakaData.C_ZaiKamokuZandaka.Columns.Count - 1
            If cKamokuZandakaData.C_ZaiKamokuZandaka.Columns(columnIndex).ColumnName.Equals("KishuZandaka") Then
                kishuColumnIndex = columnIndex
            ElseIf cKamokuZandakaData.C_ZaiKamokuZandaka.Columns(columnIndex).ColumnName.Equals("Zandaka13") Then
                zandaka13ColumnIndex = columnIndex
            End If
        Next


        ' Each source record produces at most one output row, in either the account table or the
        ' sub-account table, never both.
        For recordIndex As Integer = 0 To cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
            Dim currentRecord As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            currentRecord = cKamokuZandakaData.C_ZaiKamokuZandaka(recordIndex)

            ' Set to True when a nonzero amount is found; only records with True are copied, so
            ' records whose checked amounts are all zero or DBNull are dropped.
            Dim isZero = False
            For columnIndex As Integer = kishuColumnIndex To zandaka13ColumnIndex
                ' A column is checked only if its name does not begin with Zandaka, HasseiGaku or
                ' KessanNashi, because IndexOf returns 0 only for a leading match. KishuZandaka is
                ' checked (Zandaka found at position 5) and KarikataHasseiGaku5 is checked
                ' (position 8), while Zandaka13 is skipped. So a record whose only nonzero value
                ' is Zandaka13 = 500 is dropped, but one with KarikataHasseiGaku5 = 1200 is kept.
                ' DBNull is tested before NDec is applied.
                If cKamokuZandakaData.C_ZaiKamokuZandaka.Columns(columnIndex).ColumnName.IndexOf("Zandaka") <> 0 _
                    AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Columns(columnIndex).ColumnName.IndexOf("HasseiGaku") <> 0 _
                    AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Columns(columnIndex).ColumnName.IndexOf("KessanNashi") <> 0 _
                    AndAlso Not IsDBNull(currentRecord(columnIndex)) AndAlso NullReplace.NDec(currentRecord(columnIndex)) <> 0 Then
                    isZero = True
                    ' One nonzero value is enough to keep the record, so the scan stops at the
                    ' first one.
                    Exit For
                End If
            Next

            ' Skipped records leave no trace in either dataset.
            If isZero Then

                ' A null HojoNaibuID marks an account-level record; any other value routes the
                ' record to the sub-account table.
                If currentRecord.IsHojoNaibuIDNull Then
                    Dim kamokuZandakaRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow
                    kamokuZandakaRow = kamokuZandaka.M_ZaiKamokuZandaka.NewM_ZaiKamokuZandakaRow

                    ' Office and client identifiers come from UserContext, not from the source
                    ' record, so every row is written for the current user's context.
                    kamokuZandakaRow.JimushoID = UserContext.JimushoID
                    kamokuZandakaRow.NaibuID = UserContext.Komonsaki.NaibuID

                    ' The account key comes from the record, while the period kind comes from the
                    ' combo box and is the same for all rows.
                    kamokuZandakaRow.NKamokuNaibuID = currentRecord.NKamokuNaibuID
                    kamokuZandakaRow.NKiKbn = selectedKiKbn

                    ' Every amount passes through CutData before it is stored. Copied values are
                    ' the opening balance, 13 Karikata/Kashikata pairs of KessanNashi amounts and
                    ' 13 pairs of plain HasseiGaku amounts, 53 in all; no other source column is
                    ' copied.
                    kamokuZandakaRow.NKishuZandaka = CutData(currentRecord.NKishuZandaka)
                    kamokuZandakaRow.NKarikataHasseiGaku1KessanNashi = CutData(currentRecord.NKarikataHasseiGaku1KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku1KessanNashi = CutData(currentRecord.NKashikataHasseiGaku1KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku2KessanNashi = CutData(currentRecord.NKarikataHasseiGaku2KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku2KessanNashi = CutData(currentRecord.NKashikataHasseiGaku2KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku3KessanNashi = CutData(currentRecord.NKarikataHasseiGaku3KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku3KessanNashi = CutData(currentRecord.NKashikataHasseiGaku3KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku4KessanNashi = CutData(currentRecord.NKarikataHasseiGaku4KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku4KessanNashi = CutData(currentRecord.NKashikataHasseiGaku4KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku5KessanNashi = CutData(currentRecord.NKarikataHasseiGaku5KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku5KessanNashi = CutData(currentRecord.NKashikataHasseiGaku5KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku6KessanNashi = CutData(currentRecord.NKarikataHasseiGaku6KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku6KessanNashi = CutData(currentRecord.NKashikataHasseiGaku6KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku7KessanNashi = CutData(currentRecord.NKarikataHasseiGaku7KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku7KessanNashi = CutData(currentRecord.NKashikataHasseiGaku7KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku8KessanNashi = CutData(currentRecord.NKarikataHasseiGaku8KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku8KessanNashi = CutData(currentRecord.NKashikataHasseiGaku8KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku9KessanNashi = CutData(currentRecord.NKarikataHasseiGaku9KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku9KessanNashi = CutData(currentRecord.NKashikataHasseiGaku9KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku10KessanNashi = CutData(currentRecord.NKarikataHasseiGaku10KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku10KessanNashi = CutData(currentRecord.NKashikataHasseiGaku10KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku11KessanNashi = CutData(currentRecord.NKarikataHasseiGaku11KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku11KessanNashi = CutData(currentRecord.NKashikataHasseiGaku11KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku12KessanNashi = CutData(currentRecord.NKarikataHasseiGaku12KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku12KessanNashi = CutData(currentRecord.NKashikataHasseiGaku12KessanNashi)
                    kamokuZandakaRow.NKarikataHasseiGaku13KessanNashi = CutData(currentRecord.NKarikataHasseiGaku13KessanNashi)
                    kamokuZandakaRow.NKashikataHasseiGaku13KessanNashi = CutData(currentRecord.NKashikataHasseiGaku13KessanNashi)

                    ' Same pattern for the HasseiGaku columns without the KessanNashi suffix;
                    ' index 13 of this block is what the check after the loop examines.
                    kamokuZandakaRow.NKarikataHasseiGaku1 = CutData(currentRecord.NKarikataHasseiGaku1)
                    kamokuZandakaRow.NKashikataHasseiGaku1 = CutData(currentRecord.NKashikataHasseiGaku1)
                    kamokuZandakaRow.NKarikataHasseiGaku2 = CutData(currentRecord.NKarikataHasseiGaku2)
                    kamokuZandakaRow.NKashikataHasseiGaku2 = CutData(currentRecord.NKashikataHasseiGaku2)
                    kamokuZandakaRow.NKarikataHasseiGaku3 = CutData(currentRecord.NKarikataHasseiGaku3)
                    kamokuZandakaRow.NKashikataHasseiGaku3 = CutData(currentRecord.NKashikataHasseiGaku3)
                    kamokuZandakaRow.NKarikataHasseiGaku4 = CutData(currentRecord.NKarikataHasseiGaku4)
                    kamokuZandakaRow.NKashikataHasseiGaku4 = CutData(currentRecord.NKashikataHasseiGaku4)
                    kamokuZandakaRow.NKarikataHasseiGaku5 = CutData(currentRecord.NKarikataHasseiGaku5)
                    kamokuZandakaRow.NKashikataHasseiGaku5 = CutData(currentRecord.NKashikataHasseiGaku5)
                    kamokuZandakaRow.NKarikataHasseiGaku6 = CutData(currentRecord.NKarikataHasseiGaku6)
                    kamokuZandakaRow.NKashikataHasseiGaku6 = CutData(currentRecord.NKashikataHasseiGaku6)
                    kamokuZandakaRow.NKarikataHasseiGaku7 = CutData(currentRecord.NKarikataHasseiGaku7)
                    kamokuZandakaRow.NKashikataHasseiGaku7 = CutData(currentRecord.NKashikataHasseiGaku7)
                    kamokuZandakaRow.NKarikataHasseiGaku8 = CutData(currentRecord.NKarikataHasseiGaku8)
                    kamokuZandakaRow.NKashikataHasseiGaku8 = CutData(currentRecord.NKashikataHasseiGaku8)
                    kamokuZandakaRow.NKarikataHasseiGaku9 = CutData(currentRecord.NKarikataHasseiGaku9)
                    kamokuZandakaRow.NKashikataHasseiGaku9 = CutData(currentRecord.NKashikataHasseiGaku9)
                    kamokuZandakaRow.NKarikataHasseiGaku10 = CutData(currentRecord.NKarikataHasseiGaku10)
                    kamokuZandakaRow.NKashikataHasseiGaku10 = CutData(currentRecord.NKashikataHasseiGaku10)
                    kamokuZandakaRow.NKarikataHasseiGaku11 = CutData(currentRecord.NKarikataHasseiGaku11)
                    kamokuZandakaRow.NKashikataHasseiGaku11 = CutData(currentRecord.NKashikataHasseiGaku11)
                    kamokuZandakaRow.NKarikataHasseiGaku12 = CutData(currentRecord.NKarikataHasseiGaku12)
                    kamokuZandakaRow.NKashikataHasseiGaku12 = CutData(currentRecord.NKashikataHasseiGaku12)
                    kamokuZandakaRow.NKarikataHasseiGaku13 = CutData(currentRecord.NKarikataHasseiGaku13)
                    kamokuZandakaRow.NKashikataHasseiGaku13 = CutData(currentRecord.NKashikataHasseiGaku13)
                    ' Rows are only added to the local dataset; nothing leaves the form until
                    ' SetData is called.
                    kamokuZandaka.M_ZaiKamokuZandaka.AddM_ZaiKamokuZandakaRow(kamokuZandakaRow)

                Else

                    ' Same layout as the account row plus NHojoNaibuID, so a sub-account row
                    ' carries both the account key and the sub-account key.
                    Dim hojoZandakaRow As ZaiHojoZandakaData.M_ZaiHojoZandakaRow
                    hojoZandakaRow = hojoZandaka.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow

                    ' Identifiers are taken from UserContext exactly as in the account branch.
                    hojoZandakaRow.JimushoID = UserContext.JimushoID
                    hojoZandakaRow.NaibuID = UserContext.Komonsaki.NaibuID

                    hojoZandakaRow.NKamokuNaibuID = currentRecord.NKamokuNaibuID
                    ' Read only in this branch, where IsHojoNaibuIDNull was False.
                    hojoZandakaRow.NHojoNaibuID = currentRecord.NHojoNaibuID
                    hojoZandakaRow.NKiKbn = selectedKiKbn

                    ' This field list must stay in step with the account branch; a column added to
                    ' one branch and not the other would reach only one table.
                    hojoZandakaRow.NKishuZandaka = CutData(currentRecord.NKishuZandaka)
                    hojoZandakaRow.NKarikataHasseiGaku1KessanNashi = CutData(currentRecord.NKarikataHasseiGaku1KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku1KessanNashi = CutData(currentRecord.NKashikataHasseiGaku1KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku2KessanNashi = CutData(currentRecord.NKarikataHasseiGaku2KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku2KessanNashi = CutData(currentRecord.NKashikataHasseiGaku2KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku3KessanNashi = CutData(currentRecord.NKarikataHasseiGaku3KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku3KessanNashi = CutData(currentRecord.NKashikataHasseiGaku3KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku4KessanNashi = CutData(currentRecord.NKarikataHasseiGaku4KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku4KessanNashi = CutData(currentRecord.NKashikataHasseiGaku4KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku5KessanNashi = CutData(currentRecord.NKarikataHasseiGaku5KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku5KessanNashi = CutData(currentRecord.NKashikataHasseiGaku5KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku6KessanNashi = CutData(currentRecord.NKarikataHasseiGaku6KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku6KessanNashi = CutData(currentRecord.NKashikataHasseiGaku6KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku7KessanNashi = CutData(currentRecord.NKarikataHasseiGaku7KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku7KessanNashi = CutData(currentRecord.NKashikataHasseiGaku7KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku8KessanNashi = CutData(currentRecord.NKarikataHasseiGaku8KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku8KessanNashi = CutData(currentRecord.NKashikataHasseiGaku8KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku9KessanNashi = CutData(currentRecord.NKarikataHasseiGaku9KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku9KessanNashi = CutData(currentRecord.NKashikataHasseiGaku9KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku10KessanNashi = CutData(currentRecord.NKarikataHasseiGaku10KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku10KessanNashi = CutData(currentRecord.NKashikataHasseiGaku10KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku11KessanNashi = CutData(currentRecord.NKarikataHasseiGaku11KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku11KessanNashi = CutData(currentRecord.NKashikataHasseiGaku11KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku12KessanNashi = CutData(currentRecord.NKarikataHasseiGaku12KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku12KessanNashi = CutData(currentRecord.NKashikataHasseiGaku12KessanNashi)
                    hojoZandakaRow.NKarikataHasseiGaku13KessanNashi = CutData(currentRecord.NKarikataHasseiGaku13KessanNashi)
                    hojoZandakaRow.NKashikataHasseiGaku13KessanNashi = CutData(currentRecord.NKashikataHasseiGaku13KessanNashi)

                    ' Plain HasseiGaku amounts, copied as in the account branch; sub-account rows
                    ' do not take part in the check after the loop.
                    hojoZandakaRow.NKarikataHasseiGaku1 = CutData(currentRecord.NKarikataHasseiGaku1)
                    hojoZandakaRow.NKashikataHasseiGaku1 = CutData(currentRecord.NKashikataHasseiGaku1)
                    hojoZandakaRow.NKarikataHasseiGaku2 = CutData(currentRecord.NKarikataHasseiGaku2)
                    hojoZandakaRow.NKashikataHasseiGaku2 = CutData(currentRecord.NKashikataHasseiGaku2)
                    hojoZandakaRow.NKarikataHasseiGaku3 = CutData(currentRecord.NKarikataHasseiGaku3)
                    hojoZandakaRow.NKashikataHasseiGaku3 = CutData(currentRecord.NKashikataHasseiGaku3)
                    hojoZandakaRow.NKarikataHasseiGaku4 = CutData(currentRecord.NKarikataHasseiGaku4)
                    hojoZandakaRow.NKashikataHasseiGaku4 = CutData(currentRecord.NKashikataHasseiGaku4)
                    hojoZandakaRow.NKarikataHasseiGaku5 = CutData(currentRecord.NKarikataHasseiGaku5)
                    hojoZandakaRow.NKashikataHasseiGaku5 = CutData(currentRecord.NKashikataHasseiGaku5)
                    hojoZandakaRow.NKarikataHasseiGaku6 = CutData(currentRecord.NKarikataHasseiGaku6)
                    hojoZandakaRow.NKashikataHasseiGaku6 = CutData(currentRecord.NKashikataHasseiGaku6)
                    hojoZandakaRow.NKarikataHasseiGaku7 = CutData(currentRecord.NKarikataHasseiGaku7)
                    hojoZandakaRow.NKashikataHasseiGaku7 = CutData(currentRecord.NKashikataHasseiGaku7)
                    hojoZandakaRow.NKarikataHasseiGaku8 = CutData(currentRecord.NKarikataHasseiGaku8)
                    hojoZandakaRow.NKashikataHasseiGaku8 = CutData(currentRecord.NKashikataHasseiGaku8)
                    hojoZandakaRow.NKarikataHasseiGaku9 = CutData(currentRecord.NKarikataHasseiGaku9)
                    hojoZandakaRow.NKashikataHasseiGaku9 = CutData(currentRecord.NKashikataHasseiGaku9)
                    hojoZandakaRow.NKarikataHasseiGaku10 = CutData(currentRecord.NKarikataHasseiGaku10)
                    hojoZandakaRow.NKashikataHasseiGaku10 = CutData(currentRecord.NKashikataHasseiGaku10)
                    hojoZandakaRow.NKarikataHasseiGaku11 = CutData(currentRecord.NKarikataHasseiGaku11)
                    hojoZandakaRow.NKashikataHasseiGaku11 = CutData(currentRecord.NKashikataHasseiGaku11)
                    hojoZandakaRow.NKarikataHasseiGaku12 = CutData(currentRecord.NKarikataHasseiGaku12)
                    hojoZandakaRow.NKashikataHasseiGaku12 = CutData(currentRecord.NKashikataHasseiGaku12)
                    hojoZandakaRow.NKarikataHasseiGaku13 = CutData(currentRecord.NKarikataHasseiGaku13)
                    hojoZandakaRow.NKashikataHasseiGaku13 = CutData(currentRecord.NKashikataHasseiGaku13)
                    ' Added to the local sub-account dataset only; it is sent together with the
                    ' account dataset below.
                    hojoZandaka.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(hojoZandakaRow)

                End If

            End If

        Next

        ' Only account-level rows are tested, so sub-account rows cannot trigger this. Because
        ' every row carries the selected period kind, the filter can match only when that kind is
        ' 1. For example, with kind 1 and an account row whose KashikataHasseiGaku13 is 300, the
        ' condition holds; with kind 2 it never holds. The filter uses the table's column names
        ' KiKbn, KarikataHasseiGaku13 and KashikataHasseiGaku13.
        If kamokuZandaka.M_ZaiKamokuZandaka.Select("KiKbn = 1 AND (KarikataHasseiGaku13 <> 0 OR KashikataHasseiGaku13 <> 0)").Length > 0 Then
            '最終処理月次 = 決算月
            basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = KessanTsuki
            ' basicInfoData must hold at least one row. When the condition fails, ZaiBasicInfo
            ' keeps whatever the form set earlier and is not cleared here.
            zandakaInputResultData.ZaiBasicInfo = basicInfoData
        End If

        ' Both datasets are attached even when empty, so the result always reflects the records of
        ' this call only.
        zandakaInputResultData.ZaiKamokuZandaka = kamokuZandaka
        zandakaInputResultData.ZaiHojoZandaka = hojoZandaka

        ' The gateway is created per call and not stored on the form.
        Dim zaimsZandakaInputBusinessLogicGW As ZaiMsZandakaInputBusinessLogicGW

        zaimsZandakaInputBusinessLogicGW = New ZaiMsZandakaInputBusinessLogicGW()

        ' The third argument is True only when the caller passed isYokukiWrite and the selected
        ' period kind is 1; the combo box is read again here instead of reusing selectedKiKbn. For
        ' example, isYokukiWrite True with kind 2 sends False.
        If isYokukiWrite AndAlso DirectCast(DirectCast(cboKiKbn.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value, Integer).Equals(1) Then
            ' The same result object, carrying KiKbn, both datasets and possibly basic info, goes
            ' to the gateway in both branches; only the flag differs.
            zaimsZandakaInputBusinessLogicGW.SetData(UserContext, zandakaInputResultData, True)
        Else
            zaimsZandakaInputBusinessLogicGW.SetData(UserContext, zandakaInputResultData, False)
        End If

        ' Drops the local reference after the single call.
        zaimsZandakaInputBusinessLogicGW = Nothing

    End Sub

#End Region

End Class
