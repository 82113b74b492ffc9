' Narrows the journal entries for a continuous-search instruction form and hands the result to the
' owner form. SetCommonFilter turns the form's date, closing-entry, voucher number, description,
' check mark, sticky-note, internal-transaction and deletion controls into a row-filter string.
' SetShiborikomi runs a filter string against the dataset that matches the current display form,
' narrows the rows further by description and sticky note, optionally screens them by an amount
' threshold, and returns the surviving serial numbers in sorted order. ShowShiwakeRenzoku then
' stores a search pattern row, the pattern name and m_SerialNumberList on OwnerForm, shows the
' first entry there and closes this form silently.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Zai.Sw
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Exceptions
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Xml


Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Fw2.UI.frmZaiFw2HyojiShijiBase

    '決算月

    '指示書の表示形式

#Region "指示書 データセット取得・抽出"
    ''' <summary>
    ''' 指示書に表示する仕訳データをシリアル№で抽出する
    ''' </summary>
    ''' <param name="shiwakeFilter">条件式</param>
    ''' <returns> フィルタリング後の表示data</returns>
    Private Function SetShiborikomi(ByVal shiwakeFilter As String, ByRef isShohizeiSelect As Boolean) As ArrayList

        Dim sortedTannitsuData As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()
        Dim sortedChoboData As CZaiChoboInfoData.C_ZaiChoboInfoRow()
        Dim filteredTannitsuData As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()
        Dim filteredChoboData As CZaiChoboInfoData.C_ZaiChoboInfoRow()

        Dim serialNumberList As New ArrayList

        ' isShohizeiSelect is only ever raised here, never cleared. A caller passing True
        ' therefore keeps the tax-start date condition even when the amount options are off. It is
        ' raised when an option other than Kbn0 is chosen in an enabled amount panel.
        If Not optSearchZeikomiKbn0.Checked AndAlso pnlZeikomiSanmanKbn.Enabled = True Then
            isShohizeiSelect = True
        End If
        If isShohizeiSelect Then
            ' The condition is appended with a leading AND, so shiwakeFilter must already hold a
            ' condition. It keeps only entries dated on or after taxStartDate.
            shiwakeFilter &= String.Format(" AND DenpyoDate>='{0:yyyy/MM/dd}'", taxStartDate)
        End If

        If Me.m_HyojiKeishiki = ZaiFwConst.HyojiKeishiki.Tannitsu Then
            ' Case-insensitive matching is switched on only for the Select and narrowing calls and
            ' set back to True afterwards, so later filters on the same dataset compare
            ' case-sensitively. An exception in between would leave it False.
            Me.ShiwakeDenpyo.TannitsuInfoDs.CaseSensitive = False
            ' Select applies the filter and orders by SortKey. The rows are then narrowed by
            ' description and by sticky note, each step taking the previous step's rows.
            sortedTannitsuData = CType(Me.ShiwakeDenpyo.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(shiwakeFilter, SortKey), Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
            filteredTannitsuData = TekiyoShiborikomiTannitsu(sortedTannitsuData)
            filteredTannitsuData = FusenShiborikomiTannitsu(filteredTannitsuData)
            Me.ShiwakeDenpyo.TannitsuInfoDs.CaseSensitive = True
        ElseIf Me.m_HyojiKeishiki = ZaiFwConst.HyojiKeishiki.Chobo Then
            Me.ShiwakeDenpyo.ChoboInfoDs.CaseSensitive = False
            sortedChoboData = CType(Me.ShiwakeDenpyo.ChoboInfoDs.C_ZaiChoboInfo.Select(shiwakeFilter, SortKey), CZaiChoboInfoData.C_ZaiChoboInfoRow())
            filteredChoboData = TekiyoShiborikomiChobo(sortedChoboData)
            filteredChoboData = FusenShiborikomiChobo(filteredChoboData)
            Me.ShiwakeDenpyo.ChoboInfoDs.CaseSensitive = True
        ElseIf Me.m_HyojiKeishiki <> ZaiFwConst.HyojiKeishiki.Fukugo Then
            Me.ShiwakeDenpyo.NikkichoMotochoTanitsuData.CaseSensitive = False
            ' Without IndividualSortData, rows are sorted by SortKey. Otherwise each row is
            ' ordered by the value paired with its SerialNumber, and First throws if a row's
            ' serial number has no entry.
            If Me.IndividualSortData Is Nothing Then
                sortedTannitsuData = CType(Me.ShiwakeDenpyo.NikkichoMotochoTanitsuData.C_ZaiTannitsuInfo.Select(shiwakeFilter, SortKey), Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
            Else
                sortedTannitsuData = CType(Me.ShiwakeDenpyo.NikkichoMotochoTanitsuData.C_ZaiTannitsuInfo.Select(shiwakeFilter), Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()).OrderBy(Function(fd) Me.IndividualSortData.First(Function(dic) dic.Key = fd.SerialNumber).Value).ToArray()
            End If
            filteredTannitsuData = TekiyoShiborikomiTannitsu(sortedTannitsuData)
            filteredTannitsuData = FusenShiborikomiTannitsu(filteredTannitsuData)
            Me.ShiwakeDenpyo.NikkichoMotochoTanitsuData.CaseSensitive = True
        End If

        ' With option Kbn0 or the panel disabled, every narrowed row contributes its serial
        ' number, in sorted order.
        If optSearchZeikomiKbn0.Checked OrElse pnlZeikomiSanmanKbn.Enabled = False Then
            If Me.m_HyojiKeishiki <> ZaiFwConst.HyojiKeishiki.Chobo Then
                For i As Integer = 0 To filteredTannitsuData.Length - 1
                    serialNumberList.Add(filteredTannitsuData(i).SerialNumber)
                Next
            Else
                For i As Integer = 0 To filteredChoboData.Length - 1
                    serialNumberList.Add(filteredChoboData(i).SerialNumber)
                Next
            End If
        Else
            Dim SanmanBorder As Decimal

            Dim zeikomiKbn As Boolean

            ' Each option fixes a border and a direction. Kbn4 keeps amounts at or above 30000,
            ' Kbn3 keeps amounts below 30000, Kbn2 keeps amounts at or above 10000, and Kbn1 keeps
            ' amounts below 10000.
            If optSearchZeikomiKbn4.Checked Then
                SanmanBorder = 30000
                zeikomiKbn = True
            ElseIf optSearchZeikomiKbn3.Checked Then
                SanmanBorder = 30000
                zeikomiKbn = False
            ElseIf optSearchZeikomiKbn2.Checked Then
                SanmanBorder = 10000
                zeikomiKbn = True
            ElseIf optSearchZeikomiKbn1.Checked Then
                SanmanBorder = 10000
                zeikomiKbn = False
            End If

            If Me.m_HyojiKeishiki <> ZaiFwConst.HyojiKeishiki.Chobo Then
                For i As Integer = 0 To filteredTannitsuData.Length - 1
                    ' Rows with KariSeikyuKbn "2" are skipped. For KariInputKbn "2", Kingaku alone
                    ' is compared; for "1", ShohizeiKingaku is added first; rows with any other
                    ' input code are never added. Example with Kbn4: under code "1", Kingaku 28000
                    ' plus tax 2800 gives 30800, which is at least 30000, so the row is kept.
                    ' Under code "2", the 28000 alone would be dropped.
                    If filteredTannitsuData(i).KariSeikyuKbn <> "2" Then
                        If filteredTannitsuData(i).KariInputKbn = "2" Then
                            If zeikomiKbn AndAlso SanmanBorder <= filteredTannitsuData(i).Kingaku Then
                                serialNumberList.Add(filteredTannitsuData(i).SerialNumber)
                            ElseIf Not zeikomiKbn AndAlso SanmanBorder > filteredTannitsuData(i).Kingaku Then
                                serialNumberList.Add(filteredTannitsuData(i).SerialNumber)
                            End If
                        ElseIf filteredTannitsuData(i).KariInputKbn = "1" Then
                            If zeikomiKbn AndAlso SanmanBorder <= filteredTannitsuData(i).Kingaku + filteredTannitsuData(i).ShohizeiKingaku Then
                                serialNumberList.Add(filteredTannitsuData(i).SerialNumber)
                            ElseIf Not zeikomiKbn AndAlso SanmanBorder > filteredTannitsuData(i).Kingaku + filteredTannitsuData(i).ShohizeiKingaku Then
                                serialNumberList.Add(filteredTannitsuData(i).SerialNumber)
                            End If
                        End If
                    End If
                Next
            Else

                Dim kingaku As Decimal

                Dim suitocho_logic As New ZaiSwSuitochoLogicGW
                Dim zaiTanni_GW As New Fw.Data.CZaiTannitsuInfoData
                Dim zaiChobo_GW As New CZaiChoboInfoData

                For i As Integer = 0 To filteredChoboData.Length - 1
                    If filteredChoboData(i).AiteSeikyuKbn <> "2" Then
                        ' The amount is the deposit when it is present and positive, otherwise the
                        ' withdrawal. Tax is added for AiteInputKbn "1". Rows with AiteInputKbn
                        ' "0" or AiteSeikyuKbn "2" are never added.
                        If Not filteredChoboData(i).IsNyukinKingakuNull AndAlso filteredChoboData(i).NyukinKingaku > 0 Then
                            kingaku = filteredChoboData(i).NyukinKingaku
                        Else
                            kingaku = filteredChoboData(i).ShukkinKingaku
                        End If

                        If filteredChoboData(i).AiteInputKbn = "1" Then
                            kingaku += filteredChoboData(i).ShohizeiKingaku
                        End If

                        If filteredChoboData(i).AiteInputKbn <> "0" Then
                            If zeikomiKbn AndAlso SanmanBorder <= kingaku Then
                                serialNumberList.Add(filteredChoboData(i).SerialNumber)
                            ElseIf Not zeikomiKbn AndAlso SanmanBorder > kingaku Then
                                serialNumberList.Add(filteredChoboData(i).SerialNumber)
                            End If
                        End If
                    End If
                Next
            End If

        End If

        Return serialNumberList

    End Function
#End Region

    ''' <summary>
    ''' 連続検索用抽出条件をもとに画面を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowShiwakeRenzoku()
        ' Builds a one-row search pattern with SerialNumber 0 for the current office and client,
        ' fills it from the form through SetPatternData, and hands it to OwnerForm together with
        ' the pattern name and the serial number list.
        Dim renzokuShiwakeData As ZaiNikkiChoRenzokuSearchPatternData
        renzokuShiwakeData = New ZaiNikkiChoRenzokuSearchPatternData
        Dim renzokuRow As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow
        renzokuRow = renzokuShiwakeData.M_ZaiNikkiChoRenzokuSearchPattern.NewM_ZaiNikkiChoRenzokuSearchPatternRow
        renzokuRow.JimushoID = UserContext.JimushoID
        renzokuRow.NaibuID = UserContext.Komonsaki.NaibuID
        renzokuRow.SerialNumber = 0
        renzokuShiwakeData.M_ZaiNikkiChoRenzokuSearchPattern.AddM_ZaiNikkiChoRenzokuSearchPatternRow(SetPatternData(renzokuRow))


        OwnerForm.RenzokuSearchShiji = renzokuShiwakeData

        OwnerForm.RenzokuSearchPatternName = cboSearchPatternName.SelectedItem.Content.ToString

        ' m_SerialNumberList must hold at least one entry, since its first element is shown right
        ' away.
        OwnerForm.RenzokuSearchNumberList = Me.m_SerialNumberList
        OwnerForm.IsRenzokuSearch = True

        '先頭データを表示
        OwnerForm.ShowInputArea(m_SerialNumberList(0))

        Me.IsSilentClose = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Appends conditions in DataTable filter syntax and returns the same builder. The first clause
    ''' is written without a leading AND, so the builder must be empty or end with a connector;
    ''' every later clause starts with " AND ".
    ''' </summary>
    Private Function SetCommonFilter(ByVal shiwakeFilter As System.Text.StringBuilder) As System.Text.StringBuilder
        Dim zaiFwGW As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim nenpi As Date
        Dim tsukibi As DateTime
        Dim Tsukibi2 As DateTime
        ' With neither month nor day entered, the range runs from the start of FromTsuki to the
        ' end of ToTsuki, both resolved for KiKbn by the gateway.
        If txtFromDenpyoMonth.Value Is Nothing AndAlso txtFromDenpyoDay.Value Is Nothing Then
            '月と日の指定がない場合
            Dim tsuki As Integer
            tsuki = FromTsuki
            tsukibi = zaiFwGW.GetTsukiFromDate(UserContext, KiKbn, tsuki)
            Tsukibi2 = zaiFwGW.GetTsukiToDate(UserContext, KiKbn, ToTsuki)
            shiwakeFilter.Append("(DenpyoDate >= '" & tsukibi & "' AND DenpyoDate <= '" & Tsukibi2 & "')")
        Else
            Dim tsuki As Integer
            tsuki = CInt(txtFromDenpyoMonth.Value)
            nenpi = zaiFwGW.ConvertGappiToNengetsu(UserContext, KiKbn, tsuki, NullReplace.NInt(txtFromDenpyoDay.Value))
            ' When the month/day pair doesn't convert (the result equals ErrDate), the range from
            ' the entered month to ToTsuki is used instead. Otherwise the single converted date is
            ' matched exactly. Dates are concatenated through the default Date-to-String
            ' conversion.
            If nenpi = Date.Parse(ErrDate) Then
                '範囲(月)
                tsukibi = zaiFwGW.GetTsukiFromDate(UserContext, KiKbn, tsuki)
                Tsukibi2 = zaiFwGW.GetTsukiToDate(UserContext, KiKbn, ToTsuki)
                shiwakeFilter.Append("(DenpyoDate >= '" & tsukibi & "' AND DenpyoDate <= '" & Tsukibi2 & "')")
            Else
                '単月
                shiwakeFilter.Append("DenpyoDate = '" & nenpi & "'")
            End If
        End If

        ' AndAlso binds tighter than OrElse, so this reads as "entered month between 1 and 12" or
        ' "no month and both FromTsuki and ToTsuki between 1 and 12". In that case only KessanKbn
        ' codes 0 and 1 are filtered, by option.
        If (txtFromDenpyoMonth.Value IsNot Nothing AndAlso 1 <= CInt(txtFromDenpyoMonth.Value) AndAlso CInt(txtFromDenpyoMonth.Value) <= 12) _
            OrElse (txtFromDenpyoMonth.Value Is Nothing AndAlso 1 <= FromTsuki AndAlso FromTsuki <= 12 AndAlso 1 <= ToTsuki AndAlso ToTsuki <= 12) Then
            '決算区分

            If optKessanShiwakeKbn1.Checked Then
                shiwakeFilter.Append(" AND KessanKbn = '0'")
            ElseIf optKessanShiwakeKbn2.Checked Then
                shiwakeFilter.Append(" AND KessanKbn = '1'")
            ElseIf optKessanShiwakeKbn0.Checked Then
                shiwakeFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
            End If

        ElseIf txtFromDenpyoMonth.Value Is Nothing AndAlso 1 <= FromTsuki AndAlso FromTsuki <= 12 AndAlso ToTsuki.Equals(KessanTsuki) Then
            If optKessanShiwakeKbn1.Checked Then
                shiwakeFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '2')")
            ElseIf optKessanShiwakeKbn2.Checked Then
                shiwakeFilter.Append(" AND (KessanKbn = '1' OR KessanKbn = '2')")
            ElseIf optKessanShiwakeKbn0.Checked Then
                shiwakeFilter.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
            End If
        ElseIf txtFromDenpyoMonth.Value IsNot Nothing AndAlso CInt(txtFromDenpyoMonth.Value).Equals(KessanTsuki) OrElse
                        txtFromDenpyoMonth.Value Is Nothing AndAlso FromTsuki.Equals(KessanTsuki) AndAlso ToTsuki.Equals(KessanTsuki) Then
            '13月のみ
            shiwakeFilter.Append(" AND KessanKbn = '2'")
        End If
        '伝票番号
        If Not txtDenpyoNumberFrom.Text.Equals(String.Empty) Then
            ' CInt throws on non-numeric text. The number is compared as an unquoted numeric
            ' literal.
            shiwakeFilter.Append(" AND DenpyoNumber = " & CInt(txtDenpyoNumberFrom.Text) & "")
        End If

        '摘要
        Dim SearchWordStr As String = String.Empty
        Dim Ronri As String
        ' Option Kbn0 joins the description terms with OR; any other choice joins them with AND.
        If optTekiyoRonriKbn0.Checked Then
            Ronri = " OR "
        Else
            Ronri = " AND "
        End If
        ' Up to three LIKE terms are wrapped in one parenthesised group, each escaped by
        ' Strings.EscapeQ, and empty boxes are skipped. Example: boxes 2 and 3 filled with a and b
        ' under OR give "(Tekiyo like '%a%' OR Tekiyo like '%b%')".
        If Not txtTekiyo1.Text.Equals(String.Empty) Then
            SearchWordStr = "( "
            SearchWordStr &= "Tekiyo like '%" + Strings.EscapeQ(txtTekiyo1.Text, True) + "%'"
        End If
        If Not txtTekiyo2.Text.Equals(String.Empty) Then
            If SearchWordStr.Equals(String.Empty) Then
                SearchWordStr = "("
            Else
                SearchWordStr &= Ronri
            End If
            SearchWordStr &= "Tekiyo like '%" + Strings.EscapeQ(txtTekiyo2.Text, True) + "%'"
        End If
        If Not txtTekiyo3.Text.Equals(String.Empty) Then
            If SearchWordStr.Equals(String.Empty) Then
                SearchWordStr = "("
            Else
                SearchWordStr &= Ronri
            End If
            SearchWordStr &= "Tekiyo like '%" + Strings.EscapeQ(txtTekiyo3.Text, True) + "%'"
        End If
        If Not SearchWordStr.Equals(String.Empty) Then
            SearchWordStr &= ")"
            shiwakeFilter.Append(" AND " & SearchWordStr & "")
        End If
        '確認済マーク
        If uclKakuninMark.GetKakuninMarkNaibuID() <> -1 Then
            shiwakeFilter.Append(" AND KakuninMarkNaibuID = " & uclKakuninMark.GetKakuninMarkNaibuID() & "")
        End If
        '付箋
        Select Case uclNarrowFusen.ColorType
            ' NoSelect adds nothing, AllColor keeps any entry that has a note color, and any other
            ' color type is matched after conversion by CStr.
            Case ZaiFwConst.ClipNoteColorType.NoSelect
            Case ZaiFwConst.ClipNoteColorType.AllColor
                shiwakeFilter.Append(" AND FusenColorKbn IS NOT NULL")
            Case Else
                shiwakeFilter.Append(" AND FusenColorKbn = '" + CStr(uclNarrowFusen.ColorType) + "'")
        End Select
        If Not uclNarrowFusen.InputText.Equals(String.Empty) Then
            shiwakeFilter.Append(" AND FusenText like '%" & Strings.EscapeQ(uclNarrowFusen.InputText, True) & "%'")
        End If
        '内部取引
        If optNaibuTorihikiKbn1.Checked Then
            shiwakeFilter.Append(" AND NaibuTorihikiKbn = 0")
        ElseIf optNaibuTorihikiKbn2.Checked Then
            shiwakeFilter.Append(" AND NaibuTorihikiKbn = 1")
        End If

        '削除区分
        If optDeleteKbn0.Checked Then
            shiwakeFilter.Append(" AND DeleteKbn = 0")
        ElseIf optDeleteKbn2.Checked Then
            shiwakeFilter.Append(" AND DeleteKbn = 1")
        End If

        Return shiwakeFilter
    End Function


End Class
