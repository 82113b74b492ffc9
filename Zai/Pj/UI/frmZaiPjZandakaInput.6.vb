' Part of the project balance input form. It sets up the monthly columns of the balance grid, runs
' the 未成工事支出金 calculation through a logic gateway, and saves the grid's balance dataset. All three
' work on form state. DrawTsuki stores the month data it fetches in tsukisuData.
' MiseiKojiShisyutsukinCalc may swap cKamokuZandakaData for the gateway's result.
' UpdateKamokuZandaka then adjusts that same dataset row by row, writes it in one gateway call,
' and sets isUpdated.
#Region "Imports"

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

#End Region

Partial Public Class frmZaiPjZandakaInput
    Inherits frmZaiFwFormBase

#Region "フィールド"

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 科目残高の更新
    ''' </summary>
    Private Sub UpdateKamokuZandaka()
        ' Both positions stay 0 if no column has the searched name. The later scan runs over
        ' positions from KishuZandaka to Zandaka13 inclusive, so it depends on the table's column
        ' order: if Zandaka13 came first, no column would be scanned.
        Dim kishuZandakaColumnNo As Integer
        Dim nendoZandakaColumnNo As Integer
        For columnNo As Integer = 0 To cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Columns.Count - 1
            If cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Columns(columnNo).ColumnName.Equals("KishuZandaka") Then
                kishuZandakaColumnNo = columnNo
            ElseIf cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Columns(columnNo).ColumnName.Equals("Zandaka13") Then
                nendoZandakaColumnNo = columnNo
            End If
        Next
        Dim kamokuZandakaData As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
        Dim hasZandaka As Boolean

        ' Each row is handled on its own. The only cross-row input is miseiKojiRow, which picks
        ' the one row handled differently.
        For rowIndex As Integer = 0 To cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1
            kamokuZandakaData = Me.cKamokuZandakaData.C_ZaiProjectGokeiZandaka(rowIndex)
            ' Reset for every row so that a nonzero value found in an earlier row does not carry
            ' over.
            hasZandaka = False
            '工事名称行の場合は科目情報の退避データを適用
            If rowIndex = miseiKojiRow Then
                ' The row at miseiKojiRow gets its saved ItemArray back in full. When nothing was
                ' saved, it keeps its current values. Either way this row never goes through the
                ' CutData pass below.
                If Me.miseiKojiZandakaRow IsNot Nothing Then
                    kamokuZandakaData.ItemArray = Me.miseiKojiZandakaRow
                End If
            Else
                '初期残高から期末残高の間のデータで歯抜けになっているデータを残高ゼロとする
                For columnIndex As Integer = kishuZandakaColumnNo To nendoZandakaColumnNo
                    ' IndexOf(...) <> 0 means the name does not start with that text, so only
                    ' names starting with "Zandaka" or "HasseiGaku" are skipped. For example,
                    ' "KishuZandaka" (Zandaka found at 5) and "KarikataHasseiGaku1" (HasseiGaku
                    ' found at 8) are checked, while "Zandaka1" and "HasseiGaku1" (both found at
                    ' 0) are not.
                    If cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Columns(columnIndex).ColumnName.IndexOf("Zandaka") <> 0 AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Columns(columnIndex).ColumnName.IndexOf("HasseiGaku") <> 0 Then
                        ' DBNull is tested first, so NDec only sees non-null values. The first
                        ' nonzero value ends the scan, because one is enough to mark the row.
                        If Not IsDBNull(kamokuZandakaData(columnIndex)) AndAlso NullReplace.NDec(kamokuZandakaData(columnIndex)) <> 0 Then
                            hasZandaka = True
                            Exit For
                        End If
                    End If
                Next
                ' Only a row with at least one nonzero checked value has its opening balance and
                ' its thirteen sets of debit, credit, occurrence and balance amounts passed
                ' through CutData. A row whose checked values are all null or zero is written back
                ' unchanged.
                If hasZandaka Then
                    kamokuZandakaData.NKishuZandaka = CutData(kamokuZandakaData.NKishuZandaka)
                    kamokuZandakaData.NKarikataHasseiGaku1 = CutData(kamokuZandakaData.NKarikataHasseiGaku1)
                    kamokuZandakaData.NKashikataHasseiGaku1 = CutData(kamokuZandakaData.NKashikataHasseiGaku1)
                    kamokuZandakaData.NHasseiGaku1 = CutData(kamokuZandakaData.NHasseiGaku1)
                    kamokuZandakaData.NZandaka1 = CutData(kamokuZandakaData.NZandaka1)
                    kamokuZandakaData.NKarikataHasseiGaku2 = CutData(kamokuZandakaData.NKarikataHasseiGaku2)
                    kamokuZandakaData.NKashikataHasseiGaku2 = CutData(kamokuZandakaData.NKashikataHasseiGaku2)
                    kamokuZandakaData.NHasseiGaku2 = CutData(kamokuZandakaData.NHasseiGaku2)
                    kamokuZandakaData.NZandaka2 = CutData(kamokuZandakaData.NZandaka2)
                    kamokuZandakaData.NKarikataHasseiGaku3 = CutData(kamokuZandakaData.NKarikataHasseiGaku3)
                    kamokuZandakaData.NKashikataHasseiGaku3 = CutData(kamokuZandakaData.NKashikataHasseiGaku3)
                    kamokuZandakaData.NHasseiGaku3 = CutData(kamokuZandakaData.NHasseiGaku3)
                    kamokuZandakaData.NZandaka3 = CutData(kamokuZandakaData.NZandaka3)
                    kamokuZandakaData.NKarikataHasseiGaku4 = CutData(kamokuZandakaData.NKarikataHasseiGaku4)
                    kamokuZandakaData.NKashikataHasseiGaku4 = CutData(kamokuZandakaData.NKashikataHasseiGaku4)
                    kamokuZandakaData.NHasseiGaku4 = CutData(kamokuZandakaData.NHasseiGaku4)
                    kamokuZandakaData.NZandaka4 = CutData(kamokuZandakaData.NZandaka4)
                    kamokuZandakaData.NKarikataHasseiGaku5 = CutData(kamokuZandakaData.NKarikataHasseiGaku5)
                    kamokuZandakaData.NKashikataHasseiGaku5 = CutData(kamokuZandakaData.NKashikataHasseiGaku5)
                    kamokuZandakaData.NHasseiGaku5 = CutData(kamokuZandakaData.NHasseiGaku5)
                    kamokuZandakaData.NZandaka5 = CutData(kamokuZandakaData.NZandaka5)
                    kamokuZandakaData.NKarikataHasseiGaku6 = CutData(kamokuZandakaData.NKarikataHasseiGaku6)
                    kamokuZandakaData.NKashikataHasseiGaku6 = CutData(kamokuZandakaData.NKashikataHasseiGaku6)
                    kamokuZandakaData.NHasseiGaku6 = CutData(kamokuZandakaData.NHasseiGaku6)
                    kamokuZandakaData.NZandaka6 = CutData(kamokuZandakaData.NZandaka6)
                    kamokuZandakaData.NKarikataHasseiGaku7 = CutData(kamokuZandakaData.NKarikataHasseiGaku7)
                    kamokuZandakaData.NKashikataHasseiGaku7 = CutData(kamokuZandakaData.NKashikataHasseiGaku7)
                    kamokuZandakaData.NHasseiGaku7 = CutData(kamokuZandakaData.NHasseiGaku7)
                    kamokuZandakaData.NZandaka7 = CutData(kamokuZandakaData.NZandaka7)
                    kamokuZandakaData.NKarikataHasseiGaku8 = CutData(kamokuZandakaData.NKarikataHasseiGaku8)
                    kamokuZandakaData.NKashikataHasseiGaku8 = CutData(kamokuZandakaData.NKashikataHasseiGaku8)
                    kamokuZandakaData.NHasseiGaku8 = CutData(kamokuZandakaData.NHasseiGaku8)
                    kamokuZandakaData.NZandaka8 = CutData(kamokuZandakaData.NZandaka8)
                    kamokuZandakaData.NKarikataHasseiGaku9 = CutData(kamokuZandakaData.NKarikataHasseiGaku9)
                    kamokuZandakaData.NKashikataHasseiGaku9 = CutData(kamokuZandakaData.NKashikataHasseiGaku9)
                    kamokuZandakaData.NHasseiGaku9 = CutData(kamokuZandakaData.NHasseiGaku9)
                    kamokuZandakaData.NZandaka9 = CutData(kamokuZandakaData.NZandaka9)
                    kamokuZandakaData.NKarikataHasseiGaku10 = CutData(kamokuZandakaData.NKarikataHasseiGaku10)
                    kamokuZandakaData.NKashikataHasseiGaku10 = CutData(kamokuZandakaData.NKashikataHasseiGaku10)
                    kamokuZandakaData.NHasseiGaku10 = CutData(kamokuZandakaData.NHasseiGaku10)
                    kamokuZandakaData.NZandaka10 = CutData(kamokuZandakaData.NZandaka10)
                    kamokuZandakaData.NKarikataHasseiGaku11 = CutData(kamokuZandakaData.NKarikataHasseiGaku11)
                    kamokuZandakaData.NKashikataHasseiGaku11 = CutData(kamokuZandakaData.NKashikataHasseiGaku11)
                    kamokuZandakaData.NHasseiGaku11 = CutData(kamokuZandakaData.NHasseiGaku11)
                    kamokuZandakaData.NZandaka11 = CutData(kamokuZandakaData.NZandaka11)
                    kamokuZandakaData.NKarikataHasseiGaku12 = CutData(kamokuZandakaData.NKarikataHasseiGaku12)
                    kamokuZandakaData.NKashikataHasseiGaku12 = CutData(kamokuZandakaData.NKashikataHasseiGaku12)
                    kamokuZandakaData.NHasseiGaku12 = CutData(kamokuZandakaData.NHasseiGaku12)
                    kamokuZandakaData.NZandaka12 = CutData(kamokuZandakaData.NZandaka12)
                    kamokuZandakaData.NKarikataHasseiGaku13 = CutData(kamokuZandakaData.NKarikataHasseiGaku13)
                    kamokuZandakaData.NKashikataHasseiGaku13 = CutData(kamokuZandakaData.NKashikataHasseiGaku13)
                    kamokuZandakaData.NHasseiGaku13 = CutData(kamokuZandakaData.NHasseiGaku13)
                    kamokuZandakaData.NZandaka13 = CutData(kamokuZandakaData.NZandaka13)
                End If
            End If
        Next

        'DBへのアップデート
        Dim logicGw2 As New ZaiPjZandakaCalcLogicGW
        ' A beforeProjectNaibuID of -1 means the whole dataset is written under the BumonNaibuID
        ' currently chosen in uclProjectCode. Any other value writes it under beforeProjectNaibuID
        ' instead.
        If beforeProjectNaibuID = -1 Then
            logicGw2.WriteData(Me.UserContext, uclProjectCode.GetBumonNaibuID(), cKamokuZandakaData)
        Else
            logicGw2.WriteData(Me.UserContext, beforeProjectNaibuID, cKamokuZandakaData)
        End If

        logicGw2 = Nothing

        '更新状態をフラグに保持
        Me.isUpdated = True
    End Sub

    ''' <summary>
    ''' 「未成工事支出金」科目の出金・月数列×工事別出金額の計算
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    Private Sub MiseiKojiShisyutsukinCalc(ByVal kamokuNaibuID As Integer, ByVal tsukisu As Integer)

        ' The gateway returns the recalculated dataset rather than changing anything on the form
        ' itself.
        Dim logicGw As New ZaiPjZandakaCalcLogicGW
        Dim row() As ZaiProjectInfoData.M_ZaiProjectInfoRow
        Dim kanseibi As Date
        '工事完成日の取得
        row = CType(resultData.ProjectInfoData.M_ZaiProjectInfo.Select("BumonNaibuID = " & CStr(uclProjectCode.GetBumonNaibuID())), ZaiProjectInfoData.M_ZaiProjectInfoRow())

        ' No project info row for the current BumonNaibuID means no calculation is made, and
        ' cKamokuZandakaData stays as it was.
        If row.Length <> 0 Then
            ' A missing completion date is sent as the default Date value, so the gateway always
            ' receives a date.
            If row(0).NKanseiDate Is DBNull.Value Then
                kanseibi = New Date()
            Else
                kanseibi = row(0).KanseiDate
            End If

            ' Only the first matching project info row supplies the completion date, FurikaeKbn
            ' and KanseiDateKessanKbn. The current balance dataset and the resultData ranges are
            ' passed in together with miseiZanShukei.
            Dim zandakaData As CZaiProjectGokeiZandakaData = _
                logicGw.MiseiKojiShisyutsukinCalc(Me.UserContext, _
                                                  cKamokuZandakaData, _
                                                  uclProjectCode.GetBumonNaibuID(), _
                                                  kamokuNaibuID, _
                                                  kanseibi, _
                                                  row(0).FurikaeKbn, _
                                                  row(0).KanseiDateKessanKbn, _
                                                  tsukisu, _
                                                  resultData.RangeSeizogenka, _
                                                  resultData.MiseiKojiShisyutsukin, _
                                                  miseiZanShukei)
            ' A Nothing result keeps the existing dataset, so a later save in UpdateKamokuZandaka
            ' writes the values from before this call.
            If zandakaData IsNot Nothing Then
                cKamokuZandakaData = zandakaData
            End If
        End If
    End Sub

    ''' <summary>
    ''' 月数分の描写
    ''' </summary>
    Private Sub DrawTsuki()
        ' The fetched month data is kept in tsukisuData so that other code on the form can use the
        ' same month layout.
        Dim tsukiCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        Me.tsukisuData = tsukiCalcLogicGW.GetTsukiInfo(Me.UserContext, 1)

        For rowIndex As Integer = 0 To Me.tsukisuData.C_ZaiTsukisu.Count - 1
            Dim tsukisuRecord As CZaiTsukisuData.C_ZaiTsukisuRow = Me.tsukisuData.C_ZaiTsukisu(rowIndex)
            ' Only records with KiKbn 1 and a Tsukisu below KessanTsuki change the grid. Columns
            ' for other records keep whatever header and state they already had.
            If tsukisuRecord.KiKbn = 1 AndAlso tsukisuRecord.Tsukisu < KessanTsuki Then
                If tsukisuRecord.YukoKbn = False Then
                    ' Month columns start at grid column 3, so Tsukisu 1 maps to column 3 and
                    ' Tsukisu 4 to column 6. An invalid month gets a blank header in header row 0
                    ' and is both disabled and locked, so it cannot be edited.
                    shtProjectKamokuZandakaRengetsu.ColumnHeaders(tsukisuRecord.Tsukisu - 1 + 3, 0).Caption = String.Empty
                    shtProjectKamokuZandakaRengetsu.Columns(tsukisuRecord.Tsukisu - 1 + 3).Enabled = False
                    shtProjectKamokuZandakaRengetsu.Columns(tsukisuRecord.Tsukisu - 1 + 3).Lock = True
                Else
                    ' The caption comes from Tsuki, while the column position comes from Tsukisu.
                    ' For example, a record with Tsukisu 1 and Tsuki 4 labels column 3 as "4月" and
                    ' makes it editable again.
                    shtProjectKamokuZandakaRengetsu.ColumnHeaders(tsukisuRecord.Tsukisu - 1 + 3, 0).Caption = tsukisuRecord.Tsuki.ToString & "月"
                    shtProjectKamokuZandakaRengetsu.Columns(tsukisuRecord.Tsukisu - 1 + 3).Enabled = True
                    shtProjectKamokuZandakaRengetsu.Columns(tsukisuRecord.Tsukisu - 1 + 3).Lock = False
                End If
            End If
        Next

    End Sub

#End Region

End Class
