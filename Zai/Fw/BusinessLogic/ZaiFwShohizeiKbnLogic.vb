' Builds consumption-tax choice lists and looks up single entries from tables the caller has
' already loaded: tax rates from ZaiZeiritsuData, taxation categories from ZaiKazeiKbnData and
' category names from ZaiKbnNameInfoData. The rate methods filter rows by whether their
' applicability period covers a target date, or that date moved forward by a month count for
' transition rates, and copy each match into ZaiFwZeiritsuListData through SetZeiritsuData. The
' category methods build the same licence and cut-off tables, gate each code through
' CheckKazeiKbn, and then filter by the processing-unit flags. Failed lookups are reported by
' setting Code to 1 rather than by throwing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Stateless apart from what BusinessLogicBase provides; every lookup works only on the data sets
''' passed in, so callers must load them first.
''' </summary>
Public Class ZaiFwShohizeiKbnLogic
    Inherits BusinessLogicBase
#Region "パブリックメソッド"

    ''' <summary>
    ''' 税率一覧を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="useBeforeTermNewTax">経過措置の税率 </param>
    ''' <param name="zeiritsuDate">税率対象日</param>
    ''' <returns>税率リスト明細一覧</returns>
    Public Function GetZeiritsuList(ByVal userContext As UserContextData, ByVal zeiritsuDs As ZaiZeiritsuData, ByVal useBeforeTermNewTax As Integer, ByVal zeiritsuDate As DateTime) As ZaiFwZeiritsuListData()

        ' Delegates with the unknown-rate flag off, so rows with ZeiritsuKbn "9" never appear in
        ' this list.
        Return GetZeiritsuListUnknownTax(userContext, zeiritsuDs, useBeforeTermNewTax, zeiritsuDate, False)

    End Function

    ''' <summary>
    ''' 税率一覧を取得します(不明特定視点)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="useBeforeTermNewTax">経過措置の税率 </param>
    ''' <param name="zeiritsuDate">税率対象日</param>
    ''' <param name="useUnknownTax">不明特定税率使用視点</param>
    ''' <returns>税率リスト明細一覧</returns>
    Public Function GetZeiritsuListUnknownTax(ByVal userContext As UserContextData, ByVal zeiritsuDs As ZaiZeiritsuData, ByVal useBeforeTermNewTax As Integer, ByVal zeiritsuDate As DateTime, ByVal useUnknownTax As Boolean) As ZaiFwZeiritsuListData()
        ' Fixed buffer of ten slots filled from index 0 upward; the final ReDim Preserve trims it
        ' to the entries actually written.
        Dim result(9) As ZaiFwZeiritsuListData
        Dim resultIndex = -1

        ' Records each ZeiritsuKbn already added so that the transition pass cannot add a second
        ' entry for the same category.
        Dim addZeiritsuKbnList As New List(Of String)
        ' Index of the row with ZeiritsuKbn "9"; -1 means no such row. If several rows carry "9",
        ' the last one scanned is kept.
        Dim unknownRowNo As Integer = -1
        For i As Integer = 0 To zeiritsuDs.M_ZaiZeiritsu.Rows.Count - 1

            ' Rows with "9" are never listed in this pass; they are only appended at the end, and
            ' only when useUnknownTax is set.
            If zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuKbn = "9" Then
                unknownRowNo = i
            ElseIf zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanFrom <= zeiritsuDate AndAlso zeiritsuDate <= zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanTo Then
                addZeiritsuKbnList.Add(zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuKbn)
                resultIndex = resultIndex + 1
                SetZeiritsuData(False, zeiritsuDs.M_ZaiZeiritsu(i), resultIndex, result)
            End If
        Next

        ' A positive month count adds a second pass that looks ahead. With 6, for example, rates
        ' whose period covers the date six months later are also offered, marked as transition
        ' entries.
        If useBeforeTermNewTax > 0 Then
            Dim beforeTermNewTax = zeiritsuDate.AddMonths(useBeforeTermNewTax)

            For i As Integer = 0 To zeiritsuDs.M_ZaiZeiritsu.Rows.Count - 1
                If zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuKbn = "9" Then
                    Continue For
                End If

                ' Same inclusive period test as the first pass, but applied to the shifted date.
                If zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanFrom <= beforeTermNewTax AndAlso beforeTermNewTax <= zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuTekiyoKikanTo Then
                    ' A category already offered for the current date keeps that entry; only
                    ' categories that are new at the shifted date are added.
                    If addZeiritsuKbnList.Contains(zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuKbn) Then
                        Continue For
                    End If
                    addZeiritsuKbnList.Add(zeiritsuDs.M_ZaiZeiritsu(i).ZeiritsuKbn)

                    resultIndex = resultIndex + 1
                    ' Passing True makes SetZeiritsuData number this entry by its array position
                    ' instead of by the row's ZeiritsuInputNo.
                    SetZeiritsuData(True, zeiritsuDs.M_ZaiZeiritsu(i), resultIndex, result)
                End If
            Next

        End If

        '不明特定税率の視点対応
        If useUnknownTax AndAlso unknownRowNo.Equals(-1) = False Then
            ' The unknown row is appended after every other entry, and only when its own period
            ' covers the unshifted date.
            If zeiritsuDs.M_ZaiZeiritsu(unknownRowNo).ZeiritsuTekiyoKikanFrom <= zeiritsuDate AndAlso zeiritsuDate <= zeiritsuDs.M_ZaiZeiritsu(unknownRowNo).ZeiritsuTekiyoKikanTo Then
                resultIndex = resultIndex + 1
                SetZeiritsuData(False, zeiritsuDs.M_ZaiZeiritsu(unknownRowNo), resultIndex, result)
            End If
        End If

        ' When nothing matched, resultIndex is still -1, and the array is resized to an empty one
        ' rather than to Nothing.
        ReDim Preserve result(resultIndex)

        Return result

    End Function

    ''' <summary>
    ''' 税率一覧を取得します(入力用)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="useBeforeTermNewTax">経過措置の税率 </param>
    ''' <param name="zeiritsuDate">税率対象日</param>
    ''' <returns>税率リスト明細一覧</returns>
    Public Function GetZeiritsuListInput(ByVal userContext As UserContextData, ByVal zeiritsuDs As ZaiZeiritsuData, ByVal useBeforeTermNewTax As Integer, ByVal zeiritsuDate As DateTime) As ZaiFwZeiritsuListData()

        ' Uses the list without unknown rates, and then adds one extra choice at the end.
        Dim result = GetZeiritsuList(userContext, zeiritsuDs, useBeforeTermNewTax, zeiritsuDate)

        Dim zeiritsuCount = result.Length
        ' Grows the array by one slot; Length is the index just past the last existing entry, for
        ' example 3 entries give index 3.
        ReDim Preserve result(zeiritsuCount)
        ' The "*" entry is always placed last and has rates of 0. Its ZeiritsuKbn and
        ' ZeiritsuInputNo are both "*", which callers can test for to detect this choice.
        result(zeiritsuCount) = New ZaiFwZeiritsuListData
        result(zeiritsuCount).ZeiritsuKbn = "*"
        result(zeiritsuCount).Zeiritsu = 0
        result(zeiritsuCount).ZeiritsuName = "自動設定"
        result(zeiritsuCount).IsReducedTax = False
        result(zeiritsuCount).NationalTexRate = 0
        result(zeiritsuCount).ZeiritsuInputNo = "*"
        result(zeiritsuCount).DisplayKbn = True
        result(zeiritsuCount).SelectDisplayKbn = True
        result(zeiritsuCount).IsBeforeTermNewTax = False

        Return result

    End Function

    ''' <summary>
    ''' 引数の解説にある消費税区分に対する税率を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="zeiritsuDate">対象日</param>
    ''' <param name="zeiritsuKbn"> 消費税区分</param>
    ''' <returns>税率リスト明細</returns>
    Public Function GetZeiritsu(ByVal userContext As UserContextData, ByVal zeiritsuDs As ZaiZeiritsuData, ByVal useBeforeTermNewTax As Integer, ByVal zeiritsuDate As DateTime, ByVal zeiritsuKbn As String) As ZaiFwZeiritsuListData
        Dim result = New ZaiFwZeiritsuListData
        Dim beforeTermNewTax As DateTime
        ' beforeTermNewTax stays at the default DateTime when no month count is given; the loop
        ' only reads it when useBeforeTermNewTax > 0.
        If useBeforeTermNewTax > 0 Then
            beforeTermNewTax = zeiritsuDate.AddMonths(useBeforeTermNewTax)
        End If
        Dim isBeforeTermNewTax As Boolean = False

        Dim target As ZaiZeiritsuData.M_ZaiZeiritsuRow = Nothing
        ' Single quotes are doubled so the category text can sit inside a quoted DataTable filter
        ' literal. Rows come back ordered by period start, so the earliest period is tested first.
        For Each row As ZaiZeiritsuData.M_ZaiZeiritsuRow In zeiritsuDs.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn='{0}'", Replace(zeiritsuKbn, "'", "''")), "ZeiritsuTekiyoKikanFrom ASC")

            ' The first row whose period covers the date wins, and the loop stops there.
            If row.ZeiritsuTekiyoKikanFrom <= zeiritsuDate AndAlso zeiritsuDate <= row.ZeiritsuTekiyoKikanTo Then
                target = row
                Exit For
            End If

            ' Within the same row, the shifted date is tested only after the real date fails.
            ' Because rows are in start order, an earlier row that covers the shifted date can be
            ' chosen before a later row that would cover the real date. Category "9" is never
            ' taken through the shifted date.
            If useBeforeTermNewTax > 0 AndAlso row.ZeiritsuTekiyoKikanFrom <= beforeTermNewTax AndAlso beforeTermNewTax <= row.ZeiritsuTekiyoKikanTo AndAlso row.ZeiritsuKbn <> "9" Then
                target = row
                isBeforeTermNewTax = True
                Exit For
            End If

        Next

        ' No row matched: Code 1 with empty text and zero rates, but both display flags set to
        ' True.
        If target Is Nothing Then
            result.Code = 1
            result.ZeiritsuKbn = ""
            result.Zeiritsu = 0
            result.ZeiritsuName = ""
            result.IsReducedTax = False
            result.NationalTexRate = 0
            result.ZeiritsuInputNo = ""
            result.DisplayKbn = True
            result.SelectDisplayKbn = True
            result.IsBeforeTermNewTax = False
        Else
            ' Code 0 marks success. IsBeforeTermNewTax is True only when the match came through
            ' the shifted date.
            result.Code = 0
            result.ZeiritsuKbn = target.ZeiritsuKbn
            result.Zeiritsu = target.Zeiritsu
            result.ZeiritsuName = target.ZeiritsuName
            result.IsReducedTax = target.IsReducedTax
            result.NationalTexRate = target.NationalTexRate
            result.ZeiritsuInputNo = target.ZeiritsuInputNo
            result.DisplayKbn = target.DisplayKbn
            result.SelectDisplayKbn = target.SelectDisplayKbn
            result.IsBeforeTermNewTax = isBeforeTermNewTax
        End If

        Return result

    End Function

    ''' <summary>
    ''' 管理－課税区分名称を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">決算区分（1:精算前）</param>
    ''' <returns>管理－課税区分名称取得データ</returns>
    Public Function GetKazeiKbnName(ByVal userContext As UserContextData, ByVal kazeiKbnDs As ZaiKazeiKbnData, ByVal jigyobunruiType As Boolean, ByVal kazeiType As String, ByVal kazeiKbn As Integer, ByVal shoriKbn As String, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwGetKazeiKbnNameData
        Dim result As New ZaiFwGetKazeiKbnNameData
        Dim taxKbnRow As ZaiFwKazeiKbnData
        Dim tempInfo As CmmKomonsakiInfoData
        Dim logic As ZaiFwKomonsakiInfoLogic

        taxKbnRow = New ZaiFwKazeiKbnData()

        logic = New ZaiFwKomonsakiInfoLogic

        ' All validation happens in GetKazeiKbnInfo: not found, a licence or cut-off failure, or a
        ' category unusable for shoriKbn all come back as a non-zero Code.
        taxKbnRow = GetKazeiKbnInfo(userContext, kazeiKbnDs, jigyobunruiType, kazeiType, kazeiKbn, shoriKbn, kiKbn, isInvalidKazeiKbnUse)

        ' On failure only Code is set; all name fields of the result are left as their defaults.
        If taxKbnRow.Code <> 0 Then
            result.Code = 1
            Return result
        End If

        result.KazeiName = taxKbnRow.Name
        result.GomojiName = taxKbnRow.HyojiName1
        result.IchimojiName = taxKbnRow.HyojiName2

        ' The one-character name may be replaced depending on the first client-info row; the other
        ' names are returned as the table holds them.
        tempInfo = logic.GetKomonsakiInfoData(userContext)
        logic = Nothing

        ' With no client-info rows, the one-character name is returned unchanged.
        If tempInfo.M_CmmKomonsakiInfo().Rows.Count > 0 Then
            '関西プラン→標準プラン
            If Not tempInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = True Then
                ' When ShirekojoAnbunKbn is not True, the marks "＊", "＃" and "＄" all collapse to
                ' "課".
                If result.IchimojiName.Equals("＊") OrElse result.IchimojiName.Equals("＃") OrElse result.IchimojiName.Equals("＄") Then
                    result.IchimojiName = "課"
                End If
            End If

            '関西プラン→標準プラン (課税4区分)
            If Not tempInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = True Then
                ' Under the same condition, the marks "＆", "∬" and "§" collapse to "特"; names
                ' other than these six pass through.
                If result.IchimojiName.Equals("＆") OrElse result.IchimojiName.Equals("∬") OrElse result.IchimojiName.Equals("§") Then
                    result.IchimojiName = "特"
                End If
            End If
        End If

        ' The client-info data set is released once its first row has been read.
        tempInfo.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' 管理－請求区分名称を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="seikyuKbn">請求区分(1:売上　2:仕入　3:売掛・買掛)</param>
    ''' <returns>管理－請求区分名称取得データ</returns>
    ''' <remarks></remarks>
    Public Function GetSeikyuKbnName(ByVal userContext As UserContextData, ByVal kbnNameInfoDS As ZaiKbnNameInfoData, ByVal seikyuKbn As String) As ZaiFwGetSeikyuKbnNameData
        Dim result As New ZaiFwGetSeikyuKbnNameData
        Dim row() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

        Dim rowNo As Integer = -1

        ' Request names live under KbnNameID 3 and are matched by item ID as text. The quote
        ' doubling keeps the filter expression valid when the input contains an apostrophe.
        row = kbnNameInfoDS.M_ZaiKbnNameInfo.Select("KbnNameID = 3 AND KbnNameItemID = '" & Replace(seikyuKbn, "'", "''") & "'")

        If row.Length = 0 Then
            result.Code = 1
            Return result
        End If

        ' Only the first match is used. Name comes from KbnNameItemName2 and NimojiName from
        ' KbnNameItemName1.
        result.Name = row(0).KbnNameItemName2
        result.NimojiName = row(0).KbnNameItemName1

        Return result
    End Function

    ''' <summary>
    ''' 入力区分名称を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="inputKbn">入力区分</param>
    ''' <returns>入力区分名称取得データ</returns>
    ''' <remarks></remarks>
    Public Function GetInputKbnName(ByVal userContext As UserContextData, ByVal kbnNameInfoDS As ZaiKbnNameInfoData, ByVal inputKbn As String) As ZaiFwGetInputKbnNameData
        Dim result As New ZaiFwGetInputKbnNameData()
        Dim rowInfo() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

        ' Input names live under KbnNameID 1. The lookup works the same way as the request-name
        ' lookup, including the quote doubling.
        rowInfo = kbnNameInfoDS.M_ZaiKbnNameInfo.Select("KbnNameID = 1 AND KbnNameItemID = '" & Replace(inputKbn, "'", "''") & "'")

        If rowInfo.Length = 0 Then
            result.Code = 1
            Return result
        End If

        ' All three name columns are mapped: Name1 to SanmojiName, Name2 to IchimojiName and Name3
        ' to NimojiName.
        result.SanmojiName = rowInfo(0).KbnNameItemName1
        result.IchimojiName = rowInfo(0).KbnNameItemName2
        result.NimojiName = rowInfo(0).KbnNameItemName3

        Return result
    End Function

    ''' <summary>
    ''' 管理－課税区分名称を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="jigyobunruiType">課税区分参照視点</param>
    ''' <param name="kazeiType">消費税処理単位視点</param>
    ''' <param name="shoriKbn">処理区分（0:仕訳１:科目２:補助）</param>
    ''' <param name="isInvalidKazeiKbnUse">無効課税区分使用視点</param>
    ''' <returns>管理－課税区分データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKazeiKbnList(ByVal userContext As UserContextData, ByVal kazeiKbnDs As ZaiKazeiKbnData, ByVal jigyobunruiType As Boolean, ByVal kazeiType As String, ByVal shoriKbn As String, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData()
        Dim result() As ZaiFwKazeiKbnData
        Dim rowNo As Integer = -1

        ' Only the four known processing units are handled; for any other value the method returns
        ' Nothing without reading the table.
        If shoriKbn.Equals(ZaiFwConst.ShoriKbnShiwake) OrElse shoriKbn.Equals(ZaiFwConst.ShoriKbnKamoku) OrElse shoriKbn.Equals(ZaiFwConst.ShoriKbnHojo) OrElse shoriKbn.Equals(ZaiFwConst.ShoriKbnSaimokuHoji) Then

            'Ver.27.0,27.2限定課税区分の取り扱い
            Dim licenseInfo As New Hashtable
            ' Each key maps to the value returned by GetCmmOptionLicense. CheckKazeiKbn treats
            ' only a value of 1 as licensed.
            licenseInfo.Add("27.0", (New ZaiFwSystemInfoLogic).GetCmmOptionLicense(userContext, "Ver27"))
            licenseInfo.Add("27.2", (New ZaiFwSystemInfoLogic).GetCmmOptionLicense(userContext, "Ver27.2"))
            Dim isDateOutside As New Hashtable
            ' Day after the year end, plus three months, minus one day. For a year ending on a
            ' month's last day, this gives the last day of the third following month; stepping
            ' through the next day keeps the month-end arithmetic exact even for short months.
            Dim toDayOfYearTo3Months As DateTime = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, DateAdd(DateInterval.Day, 1, userContext.Komonsaki.ToJigyoNendo)))

            ' For kiKbn 0 the cut-off is compared with the year end extended by three months; for
            ' every other kiKbn it is compared with the year end itself. A key is added only when
            ' the date falls before the cut-off, so a missing key means inside the range.
            If kiKbn = 0 Then
                If toDayOfYearTo3Months < #4/1/2015# Then
                    isDateOutside.Add("27.0", True)
                End If
            Else
                If userContext.Komonsaki.ToJigyoNendo < #4/1/2015# Then
                    isDateOutside.Add("27.0", True)
                End If
            End If

            ' Same rule as above, checked against the later cut-off literal and stored under the
            ' "27.2" key.
            If kiKbn = 0 Then
                If toDayOfYearTo3Months < #10/1/2015# Then
                    isDateOutside.Add("27.2", True)
                End If
            Else
                If userContext.Komonsaki.ToJigyoNendo < #10/1/2015# Then
                    isDateOutside.Add("27.2", True)
                End If
            End If

            ' Rows are added in table order; rowNo counts the rows kept so far and gives the slot
            ' for the next one.
            For Each row As ZaiKazeiKbnData.M_ZaiKazeiKbnRow In kazeiKbnDs.M_ZaiKazeiKbn

                ' Codes rejected by the licence and cut-off rules are dropped before the usage
                ' flags are looked at.
                If CheckKazeiKbn(row.KazeiKbn, licenseInfo, isDateOutside, isInvalidKazeiKbnUse) = False Then
                    Continue For
                End If

                If shoriKbn.Equals(ZaiFwConst.ShoriKbnShiwake) Then
                    ' Only when kazeiType is "1" and jigyobunruiType is True are rows with
                    ' JigyobunruiKbn set allowed into the journal list.
                    If kazeiType.Equals("1") AndAlso jigyobunruiType = True Then
                        If row.ShiwakeKazeiShiyoKbn = True Then
                            rowNo = rowNo + 1
                            result = SetKazeiKbnList(result, row, rowNo, shoriKbn)
                        End If
                    Else
                        ' In every other combination, rows with JigyobunruiKbn True are excluded
                        ' even if they are usable for journals.
                        If row.JigyobunruiKbn = False AndAlso row.ShiwakeKazeiShiyoKbn = True Then
                            rowNo = rowNo + 1
                            result = SetKazeiKbnList(result, row, rowNo, shoriKbn)
                        End If
                    End If
                ElseIf shoriKbn.Equals(ZaiFwConst.ShoriKbnKamoku) Then
                    ' Account and sub-account lists test only their own usage flag; kazeiType and
                    ' jigyobunruiType play no part for them.
                    If row.KamokuKazeiShiyoKbn = True Then
                        rowNo = rowNo + 1
                        result = SetKazeiKbnList(result, row, rowNo, shoriKbn)
                    End If
                ElseIf shoriKbn.Equals(ZaiFwConst.ShoriKbnHojo) Then
                    If row.HojoKazeiShiyoKbn = True Then
                        rowNo = rowNo + 1
                        result = SetKazeiKbnList(result, row, rowNo, shoriKbn)
                    End If
                ElseIf shoriKbn.Equals(ZaiFwConst.ShoriKbnSaimokuHoji) Then
                    ' SaimokuHoji reuses the journal usage flag without the JigyobunruiKbn test,
                    ' and SetKazeiKbnList gives it the journal name.
                    If row.ShiwakeKazeiShiyoKbn = True Then
                        rowNo = rowNo + 1
                        result = SetKazeiKbnList(result, row, rowNo, shoriKbn)
                    End If
                End If
            Next
        Else
            ' result has not been assigned here, so the caller receives Nothing.
            Return result
        End If


        ' Selection sort by SortNumber, applied only for Shiwake and SaimokuHoji. It is not
        ' stable, so rows with equal SortNumber may leave table order. Kamoku and Hojo lists
        ' keep table order. When no row matched, result is still Nothing and there is nothing to sort.
        If result IsNot Nothing AndAlso (shoriKbn.Equals(ZaiFwConst.ShoriKbnShiwake) OrElse shoriKbn.Equals(ZaiFwConst.ShoriKbnSaimokuHoji)) Then
            ' For example, sort numbers 30, 10, 20 become 10, 30, 20 after the first swap and 10,
            ' 20, 30 after the second.
            For i As Integer = 0 To result.Length - 2
                Dim sortNumberMin As Integer = i
                For j As Integer = i + 1 To result.Length - 1
                    If (result(sortNumberMin).SortNumber > result(j).SortNumber) Then
                        sortNumberMin = j
                    End If
                Next

                ' Swapping always happens, even when sortNumberMin equals i, which then leaves the
                ' element in place.
                Dim changeItem As ZaiFwKazeiKbnData = result(i)
                result(i) = result(sortNumberMin)
                result(sortNumberMin) = changeItem
            Next
        End If


        ' For the handled units this is Nothing when no row passed the filters; otherwise it is an
        ' array with one entry per kept row.
        Return result
    End Function


    ''' <summary>
    ''' 課税区分情報を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="shoriKbn">処理区分（0:仕訳１:科目２:補助）</param>
    ''' <param name="isInvalidKazeiKbnUse">無効課税区分使用視点</param>
    ''' <returns>取得した課税区分情報、取得ができなかった場合Codeに1がセットされている</returns>
    Public Function GetKazeiKbnInfo(ByVal userContext As UserContextData, ByVal kazeiKbnDs As ZaiKazeiKbnData, ByVal jigyobunruiType As Boolean, ByVal kazeiType As String, ByVal kazeiKbn As Integer, ByVal shoriKbn As String, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As ZaiFwKazeiKbnData
        Dim result As New ZaiFwKazeiKbnData
        Dim rowInfo() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

        ' Defaults are set first so that a failed lookup still returns a complete object with
        ' empty text and zeros.
        result.KazeiKbn = 0
        result.KazeiYukoKbn = ""
        result.SeikyuYukoKbn = ""
        result.Name = ""
        result.HyojiName1 = ""
        result.HyojiName2 = ""
        result.ShikibetsuKbn1 = ""
        result.ShikibetsuKbn2 = ""
        result.SortNumber = 0

        result.Code = 0

        ' kazeiKbn is an Integer, so the value goes into the filter unquoted. When several rows
        ' share the code, only the first one is used.
        rowInfo = kazeiKbnDs.M_ZaiKazeiKbn.Select("KazeiKbn = " & kazeiKbn)
        ' An unknown code returns at once, before either licence query is made.
        If rowInfo.Length = 0 Then
            result.Code = 1
            Return result
        End If

        'Ver.27.0,27.2限定課税区分の取り扱い
        Dim licenseInfo As New Hashtable
        ' The licence and cut-off tables are built exactly as in GetKazeiKbnList, so a single code
        ' is accepted here exactly when the list would include it.
        licenseInfo.Add("27.0", (New ZaiFwSystemInfoLogic).GetCmmOptionLicense(userContext, "Ver27"))
        licenseInfo.Add("27.2", (New ZaiFwSystemInfoLogic).GetCmmOptionLicense(userContext, "Ver27.2"))
        Dim isDateOutside As New Hashtable
        ' Same extended year-end date as in the list method: the year end, moved three months
        ' through the following day.
        Dim toDayOfYearTo3Months As DateTime = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, DateAdd(DateInterval.Day, 1, userContext.Komonsaki.ToJigyoNendo)))

        ' kiKbn 0 compares the extended date and every other kiKbn compares the year end itself; a
        ' key is stored only when the date is before the cut-off.
        If kiKbn = 0 Then
            If toDayOfYearTo3Months < #4/1/2015# Then
                isDateOutside.Add("27.0", True)
            End If
        Else
            If userContext.Komonsaki.ToJigyoNendo < #4/1/2015# Then
                isDateOutside.Add("27.0", True)
            End If
        End If

        If kiKbn = 0 Then
            If toDayOfYearTo3Months < #10/1/2015# Then
                isDateOutside.Add("27.2", True)
            End If
        Else
            If userContext.Komonsaki.ToJigyoNendo < #10/1/2015# Then
                isDateOutside.Add("27.2", True)
            End If
        End If

        ' A failed check sets Code to 1 and skips the usage-flag test entirely.
        If CheckKazeiKbn(kazeiKbn, licenseInfo, isDateOutside, isInvalidKazeiKbnUse) = False Then
            result.Code = 1
        Else
            ' When shoriKbn is the journal unit, only the journal case of the inner Select can
            ' run. Every other unit is handled in the Else branch below.
            If ZaiFwConst.ShoriKbnShiwake.Equals(shoriKbn) Then
                Select Case shoriKbn
                    Case ZaiFwConst.ShoriKbnShiwake
                        If rowInfo(0).ShiwakeKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).ShiwakeKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case ZaiFwConst.ShoriKbnKamoku
                        If rowInfo(0).KamokuKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).KamokuKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case ZaiFwConst.ShoriKbnHojo
                        If rowInfo(0).HojoKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).HojoKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case Else
                        result.Code = 1
                End Select
            Else
                ' SaimokuHoji shares the journal usage flag and the journal name. Any unit not
                ' listed sets Code 1.
                Select Case shoriKbn
                    Case ZaiFwConst.ShoriKbnShiwake, ZaiFwConst.ShoriKbnSaimokuHoji
                        If rowInfo(0).ShiwakeKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).ShiwakeKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case ZaiFwConst.ShoriKbnKamoku
                        If rowInfo(0).KamokuKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).KamokuKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case ZaiFwConst.ShoriKbnHojo
                        If rowInfo(0).HojoKazeiShiyoKbn = True Then
                            result.Name = rowInfo(0).HojoKazeiName
                        Else
                            result.Code = 1
                        End If
                    Case Else
                        result.Code = 1
                End Select
            End If
        End If

        ' On failure the defaults, and any Name already set, are returned without the row's other
        ' columns.
        If result.Code = 1 Then
            Return result
        End If
        ' The remaining columns are copied only after the usage check has passed, so Code 0 always
        ' comes with full data.
        result.KazeiKbn = rowInfo(0).KazeiKbn
        ' Each of the two flag columns is converted to Int16 and then to text before being stored.
        result.KazeiYukoKbn = Convert.ToInt16(rowInfo(0).KazeiYukoKbn()).ToString
        result.SeikyuYukoKbn = Convert.ToInt16(rowInfo(0).SeikyuYukoKbn()).ToString
        result.HyojiName1 = rowInfo(0).HyojiName1
        result.HyojiName2 = rowInfo(0).HyojiName2
        result.ShikibetsuKbn1 = rowInfo(0).ShikibetsuKbn1
        result.ShikibetsuKbn2 = rowInfo(0).ShikibetsuKbn2
        result.SortNumber = rowInfo(0).SortNumber
        result.Code = 0

        Return result
    End Function
#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 課税区分存在チェック
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="licenceKbn">ライセンス有無</param>
    ''' <param name="isDateOutside">限定課税区分視点</param>
    ''' <returns>True:存在する False:存在しない</returns>
    Private Function CheckKazeiKbn(ByVal kazeiKbn As Integer, ByVal licenceKbn As Hashtable, ByVal isDateOutside As Hashtable, ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData) As Boolean
        ' Codes not listed in any case are always accepted. Only the three groups below depend on
        ' licence, cut-off or override settings.
        Select Case kazeiKbn

            Case 16,
                 26
                ' IsUseVer27_0 accepts these codes whatever the licence and date state.
                If isInvalidKazeiKbnUse.IsUseVer27_0 = True Then
                    Return True
                End If
                ' A missing licence key reads as Nothing, and CInt of Nothing gives 0, so it fails
                ' the test. An isDateOutside key exists only when the date falls before the
                ' cut-off.
                If CInt(licenceKbn("27.0")) <> 1 OrElse NBool(isDateOutside("27.0")) = True Then
                    Return False
                End If
                Return True

            Case 46,
                 47,
                 56,
                 57,
                 66,
                 67
                ' This group ignores the date: a licence value of 1 or the IsUseVer27_0 setting is
                ' enough to accept the code.
                If CInt(licenceKbn("27.0")) <> 1 AndAlso isInvalidKazeiKbnUse.IsUseVer27_0 <> True Then
                    Return False
                Else
                    Return True
                End If
            Case 42,
                  43,
                  44,
                  52,
                  53,
                  54,
                  62,
                  63,
                  64
                ' When IsUseVer27_2 is set the group is accepted; otherwise it needs the "27.2"
                ' licence and a date that is not before that cut-off.
                If isInvalidKazeiKbnUse.IsUseVer27_2 <> True Then
                    If CInt(licenceKbn("27.2")) <> 1 OrElse NBool(isDateOutside("27.2")) = True Then
                        Return False
                    End If
                End If
                Return True
            ' Any code not listed above is accepted.
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' 課税区分一覧データを設定する
    ''' </summary>
    ''' <param name="obj">データセット(セット前)</param>
    ''' <param name="row">メモリーテーブル</param>
    ''' <param name="rowNo">データテーブルの行位置</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <returns>データセット(セット後)</returns>
    ''' <remarks></remarks>
    Private Function SetKazeiKbnList(ByVal obj() As ZaiFwKazeiKbnData, ByVal row As ZaiKazeiKbnData.M_ZaiKazeiKbnRow, ByVal rowNo As Integer, ByVal shoriKbn As String) As ZaiFwKazeiKbnData()

        ' The array grows by one element per call and is returned to the caller. ReDim Preserve
        ' also works when obj is still Nothing on the first call, where rowNo is 0.
        ReDim Preserve obj(rowNo)
        obj(rowNo) = New ZaiFwKazeiKbnData
        ' Only account and sub-account units get their own name; journal, SaimokuHoji and any
        ' other unit get the journal name.
        Select Case shoriKbn
            Case ZaiFwConst.ShoriKbnKamoku
                obj(rowNo).Name = row.KamokuKazeiName
            Case ZaiFwConst.ShoriKbnHojo
                obj(rowNo).Name = row.HojoKazeiName
            Case Else
                obj(rowNo).Name = row.ShiwakeKazeiName
        End Select
        ' The flag columns are stored as Int16 text, the same conversion used in GetKazeiKbnInfo.
        obj(rowNo).KazeiKbn = row.KazeiKbn
        obj(rowNo).KazeiYukoKbn = Convert.ToInt16(row.KazeiYukoKbn()).ToString
        obj(rowNo).SeikyuYukoKbn = Convert.ToInt16(row.SeikyuYukoKbn()).ToString
        obj(rowNo).HyojiName1 = row.HyojiName1
        obj(rowNo).HyojiName2 = row.HyojiName2
        obj(rowNo).ShikibetsuKbn1 = row.ShikibetsuKbn1
        obj(rowNo).ShikibetsuKbn2 = row.ShikibetsuKbn2
        obj(rowNo).SortNumber = row.SortNumber

        Return obj
    End Function

    Private Sub SetZeiritsuData(ByVal isBeforeTermNewTax As Boolean, ByVal zairitsuRow As ZaiZeiritsuData.M_ZaiZeiritsuRow, ByVal rowNo As Integer, ByRef result() As ZaiFwZeiritsuListData)
        ' The caller must have sized the array so that rowNo is in range; the array itself is
        ' passed ByRef.
        result(rowNo) = New ZaiFwZeiritsuListData
        result(rowNo).Zeiritsu = zairitsuRow.Zeiritsu
        result(rowNo).ZeiritsuKbn = zairitsuRow.ZeiritsuKbn
        result(rowNo).ZeiritsuName = zairitsuRow.ZeiritsuName
        ' Transition entries get their array position as input number. For example, two current
        ' rates at indexes 0 and 1, followed by one transition rate, give that rate "2".
        If isBeforeTermNewTax Then
            result(rowNo).ZeiritsuInputNo = rowNo.ToString()
        Else
            result(rowNo).ZeiritsuInputNo = zairitsuRow.ZeiritsuInputNo
        End If
        result(rowNo).IsReducedTax = zairitsuRow.IsReducedTax
        result(rowNo).NationalTexRate = zairitsuRow.NationalTexRate
        result(rowNo).DisplayKbn = zairitsuRow.DisplayKbn
        result(rowNo).SelectDisplayKbn = zairitsuRow.SelectDisplayKbn
        result(rowNo).IsBeforeTermNewTax = isBeforeTermNewTax

    End Sub

#End Region
End Class
