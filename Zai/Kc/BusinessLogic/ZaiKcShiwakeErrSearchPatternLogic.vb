' Runs a set of stored search pattern rows against the shiwake search and collects the outcome
' into one error-list table. CheckShiwakeError first reads the client's tax settings to decide
' whether some tax-related conditions are replaced by fixed values. It then loops over the pattern
' rows: CreateSearchJyokenData builds the conditions for each row, the object from
' createDenpyoSerchBL runs ShiwakeSearch, and the hits or misses become rows of one
' CZaiShiwakeErrorListMeisaiData. Stored internal IDs are turned into codes by GetKamokuCode,
' GetHojoKamokuCode and GetBumonCode, and RightBPadRightSpace forces display names to a fixed
' Shift_JIS byte width so the department code after them lines up.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKcShiwakeErrSearchPatternLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Private Const ColumnJimushoID = "JimushoID"                     '事務所ID用の定数
    Private Const ColumnNaibuID = "NaibuID"                         '内部ID

#Region "仕訳エラーチェック"

    ''' <summary>
    ''' Returns Nothing only when errCheckJyokenData is Nothing; otherwise it returns a table built
    ''' in pattern order, and each row's SearchPatternSerialNumber ties it back to the pattern that
    ''' produced it.
    ''' </summary>
    Public Function CheckShiwakeError(ByVal userContext As Framework.Data.UserContextData, ByVal errCheckJyokenData As Zai.Kc.Data.ZaiKcErrorCheckJyokenData) As CZaiShiwakeErrorListMeisaiData

        If errCheckJyokenData Is Nothing Then
            Return Nothing
        End If

        Dim errorListMeisai As CZaiShiwakeErrorListMeisaiData = Nothing
        errorListMeisai = New CZaiShiwakeErrorListMeisaiData()

        '個別消費税計算区分が「する」の場合は消費税の抜きエラー用の検索条件区分を設定するために
        '必要なのでデフォルト値の設定の前に処理を行う
        Dim manShzCheck As Boolean = False
        ' Both lookups use userContext.JimushoID and userContext.Komonsaki.NaibuID, and only the
        ' first row of each result is read below.
        Dim komonsakiInfo As Zai.Fw.Data.CmmKomonsakiInfoData = New Zai.Fw.Data.CmmKomonsakiInfoData()
        Dim komonsakiDac As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        komonsakiInfo = komonsakiDac.SelectInfo( _
            userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim zaiInfo As Zai.Fw.Data.ZaiBasicInfoData = New Zai.Fw.Data.ZaiBasicInfoData()
        Dim zaiInfoDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac
        zaiInfo = zaiInfoDac.SelectInfo( _
            userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        '課税区分が個別消費税計算区分が「する」
        If komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso _
            zaiInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
            ' manShzCheck is passed to CreateSearchJyokenData as defaultFlg for every pattern,
            ' where it blanks InputKbn, ZeiritsuKbn, SeikyuKbn and TokureiName, sets both KazeiKbn
            ' bounds to -1 and sets ZeikomiSanmanKbn to 0.
            manShzCheck = True
        End If

        komonsakiInfo = Nothing
        komonsakiDac = Nothing
        zaiInfo = Nothing
        zaiInfoDac = Nothing

        ' One iteration per pattern row; an empty pattern table yields an empty result table, not
        ' Nothing.
        For I As Integer = 0 To errCheckJyokenData.ShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1

            ' A new search logic object is obtained for each pattern through the overridable
            ' factory.
            Dim bl As Fw2.BusinessLogic.ZaiFw2DenpyoSearchLogic = createDenpyoSerchBL()
            Dim shiwakeErrSearchPattern As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow = errCheckJyokenData.ShiwakeErrCheckData.M_ZaiShiwakeErrCheck(I)
            Dim jyokenData As Fw2.Data.ZaiFw2SearchJyokenData = CreateSearchJyokenData(userContext, errCheckJyokenData, I, manShzCheck)
            Dim searchKekka As CZaiShiwakeSearchKekkaInfoData = bl.ShiwakeSearch(userContext, jyokenData, False)

            Dim matchFlg As Boolean = False
            ' A Nothing result and a result with zero rows are both treated as no match.
            If Not searchKekka Is Nothing AndAlso 0 < searchKekka.C_ZaiShiwakeSearchKekkaInfo.Count Then
                matchFlg = True
            End If

            If matchFlg = False Then
                '金額エラー（1レコード追加）
                Dim errorListMeisaiRow As Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow = _
                    errorListMeisai.C_ZaiShiwakeErrorListMeisai.NewC_ZaiShiwakeErrorListMeisaiRow()

                errorListMeisaiRow.SearchPatternSerialNumber = shiwakeErrSearchPattern.SerialNumber
                ' GyoKbn 0 with ShiwakeSerialNumber 0 marks the single row recorded for a pattern
                ' whose search found nothing; the date, names and copied columns stay unset on it.
                errorListMeisaiRow.GyoKbn = 0
                errorListMeisaiRow.ShiwakeSerialNumber = 0

                errorListMeisai.C_ZaiShiwakeErrorListMeisai.AddC_ZaiShiwakeErrorListMeisaiRow(errorListMeisaiRow)
            Else
                '金額以外のエラー（複数レコード追加）
                For Each shiwakeRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In searchKekka.C_ZaiShiwakeSearchKekkaInfo.Rows

                    Dim errorListMeisaiRow As Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow = _
                        errorListMeisai.C_ZaiShiwakeErrorListMeisai.NewC_ZaiShiwakeErrorListMeisaiRow()

                    errorListMeisaiRow.SearchPatternSerialNumber = shiwakeErrSearchPattern.SerialNumber
                    ' GyoKbn 1 marks a row that stands for one found shiwake row, so a pattern
                    ' with three hits adds three such rows.
                    errorListMeisaiRow.GyoKbn = 1
                    errorListMeisaiRow.ShiwakeSerialNumber = shiwakeRow.SerialNumber
                    ' Only the month and day of DenpyoDate are kept; the year is not stored in the
                    ' error row.
                    errorListMeisaiRow.Tsuki = shiwakeRow.DenpyoDate.Month
                    errorListMeisaiRow.Hi = shiwakeRow.DenpyoDate.Day

                    ' With an empty department code the plain display name is used; otherwise the
                    ' name is forced to 12 Shift_JIS bytes and followed by a space and the code,
                    ' so "Cash" becomes "Cash" plus 8 spaces, then " " and the code.
                    If String.Empty.Equals(shiwakeRow.KariBumonCode) Then
                        errorListMeisaiRow.KariBumonHyojiName = shiwakeRow.KariHyojiName
                    Else
                        errorListMeisaiRow.KariBumonHyojiName = _
                            RightBPadRightSpace(shiwakeRow.KariHyojiName, 12) + " " + shiwakeRow.KariBumonCode
                    End If

                    If String.Empty.Equals(shiwakeRow.KashiBumonCode) Then
                        errorListMeisaiRow.KashiBumonHyojiName = shiwakeRow.KashiHyojiName
                    Else
                        errorListMeisaiRow.KashiBumonHyojiName = _
                            RightBPadRightSpace(shiwakeRow.KashiHyojiName, 12) + " " + shiwakeRow.KashiBumonCode
                    End If

                    Dim columnName As String
                    ' Copies every column of the search row into the error row by column name,
                    ' skipping JimushoID and NaibuID, so the error table needs a column for each
                    ' other name; because this runs after the assignments above, a search column
                    ' sharing a name with one of them replaces that value.
                    For J As Integer = 0 To shiwakeRow.ItemArray.Length - 1
                        columnName = shiwakeRow.Table.Columns(J).ColumnName
                        If columnName.Equals(ColumnJimushoID) OrElse _
                            columnName.Equals(ColumnNaibuID) Then
                        Else
                            errorListMeisaiRow(columnName) = shiwakeRow(columnName)
                        End If
                    Next

                    errorListMeisai.C_ZaiShiwakeErrorListMeisai.AddC_ZaiShiwakeErrorListMeisaiRow(errorListMeisaiRow)
                Next
            End If

        Next

        Return errorListMeisai

    End Function

    ''' <summary>
    ''' The date range comes from errCheckJyokenData and is the same for every pattern; all other
    ''' conditions come from the pattern row at RowIndex.
    ''' </summary>
    Private Function CreateSearchJyokenData(ByVal userContext As Framework.Data.UserContextData, _
        ByVal errCheckJyokenData As Zai.Kc.Data.ZaiKcErrorCheckJyokenData, ByVal RowIndex As Integer, _
        ByVal defaultFlg As Boolean) As ZaiFw2SearchJyokenData

        Dim ShzErrCheck As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
        ShzErrCheck = errCheckJyokenData.ShiwakeErrCheckData.M_ZaiShiwakeErrCheck(RowIndex)

        '検索条件データ設定
        Dim jyokenData As New Fw2.Data.ZaiFw2SearchJyokenData

        '日付（期間）
        jyokenData.DenpyoDateYearFrom = errCheckJyokenData.fromNen
        jyokenData.DenpyoDateMonthFrom = errCheckJyokenData.fromTsuki
        jyokenData.DenpyoDateDayFrom = errCheckJyokenData.fromHi
        jyokenData.DenpyoDateYearTo = errCheckJyokenData.toNen
        jyokenData.DenpyoDateMonthTo = errCheckJyokenData.toTsuki
        jyokenData.DenpyoDateDayTo = errCheckJyokenData.toHi

        '科目コード（借方）FROM
        jyokenData.KariKamokuCodeFrom = GetKamokuCode(userContext, _
                    ShzErrCheck.KariKamokuNaibuIDFrom, ShzErrCheck.IsKariKamokuNaibuIDFromNull())
        jyokenData.KariHojoCodeFrom = GetHojoKamokuCode(userContext, _
                    ShzErrCheck.KariKamokuNaibuIDFrom, ShzErrCheck.KariHojoNaibuIDFrom, _
                            ShzErrCheck.IsKariKamokuNaibuIDFromNull(), _
                            ShzErrCheck.IsKariHojoNaibuIDFromNull())
        '科目コード（借方）TO
        jyokenData.KariKamokuCodeTo = GetKamokuCode(userContext, _
                    ShzErrCheck.KariKamokuNaibuIDTo, ShzErrCheck.IsKariKamokuNaibuIDToNull())
        jyokenData.KariHojoCodeTo = GetHojoKamokuCode(userContext, _
                    ShzErrCheck.KariKamokuNaibuIDTo, ShzErrCheck.KariHojoNaibuIDTo, _
                            ShzErrCheck.IsKariKamokuNaibuIDToNull(), _
                            ShzErrCheck.IsKariHojoNaibuIDToNull())
        '借方ロンリ区分
        jyokenData.KariRonriKbn = ShzErrCheck.KariRonriKbn

        '科目コード（貸方）
        jyokenData.KashiKamokuCodeFrom = GetKamokuCode(userContext, _
                    ShzErrCheck.KashiKamokuNaibuIDFrom, ShzErrCheck.IsKashiKamokuNaibuIDFromNull())
        jyokenData.KashiHojoCodeFrom = GetHojoKamokuCode(userContext, _
                    ShzErrCheck.KashiKamokuNaibuIDFrom, ShzErrCheck.KashiHojoNaibuIDFrom, _
                        ShzErrCheck.IsKashiKamokuNaibuIDFromNull(), _
                        ShzErrCheck.IsKashiHojoNaibuIDFromNull())
        '科目コード（貸方）
        jyokenData.KashiKamokuCodeTo = GetKamokuCode(userContext, _
                    ShzErrCheck.KashiKamokuNaibuIDTo, ShzErrCheck.IsKashiKamokuNaibuIDToNull())
        jyokenData.KashiHojoCodeTo = GetHojoKamokuCode(userContext, _
                    ShzErrCheck.KashiKamokuNaibuIDTo, ShzErrCheck.KashiHojoNaibuIDTo, _
                        ShzErrCheck.IsKashiKamokuNaibuIDToNull(), _
                        ShzErrCheck.IsKashiHojoNaibuIDToNull())

        '決算仕訳区分
        jyokenData.KessanShiwakeKbn = ShzErrCheck.KessanShiwakeKbn
        '伝票番号（FROM/TO）
        jyokenData.DenpyoNumberFrom = ShzErrCheck.DenpyoNumberFrom
        jyokenData.DenpyoNumberTo = ShzErrCheck.DenpyoNumberTo

        '金額（FROM/TO）
        jyokenData.KingakuFrom = ShzErrCheck.NKingakuFrom
        jyokenData.KingakuTo = ShzErrCheck.NKingakuTo

        '摘要（FROM/TO）
        jyokenData.Tekiyo1 = ShzErrCheck.Tekiyo1
        jyokenData.Tekiyo2 = ShzErrCheck.Tekiyo2
        jyokenData.Tekiyo3 = ShzErrCheck.Tekiyo3
        jyokenData.TekiyoRonriKbn = ShzErrCheck.TekiyoRonriKbn

        '部門（FROM/TO）
        jyokenData.BumonKariKashiKbn = ShzErrCheck.BumonKariKashiKbn
        ' A null department ID gives "", an ID of 0 gives three spaces, and any other ID is looked
        ' up.
        jyokenData.BumonCodeFrom = GetBumonCode(userContext, _
            ShzErrCheck.BumonNaibuIDFrom, ShzErrCheck.IsBumonNaibuIDFromNull())
        jyokenData.BumonCodeTo = GetBumonCode(userContext, _
            ShzErrCheck.BumonNaibuIDTo, ShzErrCheck.IsBumonNaibuIDToNull())

        '入力元（選択されていない?ブランク)
        If defaultFlg Then
            jyokenData.InputKbn = String.Empty
        Else
            jyokenData.InputKbn = ShzErrCheck.InputKbn
        End If
        jyokenData.InputKariKashiKbn = ShzErrCheck.InputKariKashiKbn
        jyokenData.InputMatchKbn = ShzErrCheck.InputMatchKbn

        '税率(選択されていない?ブランク)
        If defaultFlg Then
            jyokenData.ZeiritsuKbn = String.Empty
        Else
            jyokenData.ZeiritsuKbn = ShzErrCheck.ZeiritsuKbn
        End If
        jyokenData.ZeiritsuKariKashiKbn = ShzErrCheck.ZeiritsuKariKashiKbn
        jyokenData.ZeiritsuMatchKbn = ShzErrCheck.ZeiritsuMatchKbn

        '課税区分(選択されていない?ブランク)
        If defaultFlg Then
            ' Both bounds get -1 instead of the stored range.
            jyokenData.KazeiKbnFrom = -1
            jyokenData.KazeiKbnTo = -1
        Else
            jyokenData.KazeiKbnFrom = ShzErrCheck.KazeiKbnFrom
            jyokenData.KazeiKbnTo = ShzErrCheck.KazeiKbnTo
        End If
        jyokenData.KazeiKariKashiKbn = ShzErrCheck.KazeiKariKashiKbn
        jyokenData.KazeiMatchKbn = ShzErrCheck.KazeiMatchKbn
        '請求書区分
        If defaultFlg Then
            jyokenData.SeikyuKbn = String.Empty
        Else
            jyokenData.SeikyuKbn = ShzErrCheck.SeikyuKbn
        End If
        jyokenData.SeikyuKariKashiKbn = ShzErrCheck.SeikyuKariKashiKbn
        jyokenData.SeikyuMatchKbn = ShzErrCheck.SeikyuMatchKbn
        '税込３００万区分
        If defaultFlg Then
            ' ZeikomiSanmanKbn becomes 0 instead of the stored value.
            jyokenData.ZeikomiSanmanKbn = 0
        Else
            jyokenData.ZeikomiSanmanKbn = ShzErrCheck.ZeikomiSanmanKbn
        End If

        jyokenData.KakuninMarkNaibuID = ShzErrCheck.KakuninMarkNaibuID
        jyokenData.FusenColorKbn = ShzErrCheck.FusenColorKbn
        jyokenData.FusenText = ShzErrCheck.FusenText
        '特例名称(選択されていない?ブランク)
        If defaultFlg Then
            jyokenData.TokureiName = String.Empty
        Else
            jyokenData.TokureiName = ShzErrCheck.TokureiName
        End If

        jyokenData.NaibuTorihikiKbn = ShzErrCheck.NaibuTorihikiKbn

        jyokenData.DeleteKbn = ShzErrCheck.DeleteKbn
        '並び順（１決算調整仕訳区分優先/２決算（調整）仕訳以外優先/３決算（調整）仕訳のみ）
        jyokenData.SortNumberKbn = ShzErrCheck.SortNumber

        Return jyokenData

    End Function

    '科目コード取得
    Private Function GetKamokuCode(ByVal userContext As Framework.Data.UserContextData, _
        ByVal kamokuNaibuID As Integer, ByVal nullFlg As Boolean) As Integer

        ' -1 is returned when the ID is flagged null, the lookup returns Nothing, or it returns
        ' anything other than exactly one account row, so duplicates also give -1.
        Dim retKamokuCode As Integer = -1

        If nullFlg = False Then
            Dim kamokuBL As New Zai.Fw.BusinessLogic.ZaiFwKanjoKamokuLogic()
            Dim kamokuData As Zai.Fw.Data.ZaiKanjoKamokuData
            kamokuData = kamokuBL.GetKamokuDataByNaibuID(userContext, kamokuNaibuID)
            If kamokuData Is Nothing = False AndAlso _
                kamokuData.M_ZaiKanjoKamoku.Count = 1 Then
                retKamokuCode = kamokuData.M_ZaiKanjoKamoku(0).KamokuCode
            End If
        End If

        Return retKamokuCode

    End Function

    '補助コード取得
    Private Function GetHojoKamokuCode(ByVal userContext As Framework.Data.UserContextData, _
        ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Integer, _
        ByVal kamokuNullFlg As Boolean, ByVal hojoNullFlg As Boolean) As String

        ' "" is returned unless both IDs are non-null and the lookup by account ID and sub ID
        ' returns exactly one row.
        Dim retHojoKamokuCode As String = ""

        If kamokuNullFlg = False And hojoNullFlg = False Then
            Dim hojoKamokuBL As New Zai.Fw.BusinessLogic.ZaiFwHojoKamokuLogic()
            Dim hojoKamokuData As Zai.Fw.Data.ZaiHojoKamokuData
            hojoKamokuData = hojoKamokuBL.GetHojoKamokuDataByNaibuID(userContext, _
                kamokuNaibuID, hojoNaibuID)
            If hojoKamokuData Is Nothing = False AndAlso _
                hojoKamokuData.M_ZaiHojoKamoku.Count = 1 Then
                retHojoKamokuCode = hojoKamokuData.M_ZaiHojoKamoku(0).HojoCode
            End If
        End If

        Return retHojoKamokuCode

    End Function

    '部門コード取得
    Private Function GetBumonCode(ByVal userContext As Framework.Data.UserContextData, _
        ByVal bumonNaibuID As Integer, ByVal nullFlg As Boolean) As String

        Dim retBumonCode As String = ""

        If nullFlg = False Then
            ' An ID of 0 is never looked up and yields Space(3); other IDs give "" unless exactly
            ' one department row comes back.
            If bumonNaibuID = 0 Then
                retBumonCode = Space(3)
            Else

                Dim bumonBL As New Zai.Fw.BusinessLogic.ZaiFwBumonLogic()
                Dim bumonData As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
                bumonData = bumonBL.GetBumonDataByNaibuID(userContext, bumonNaibuID)
                If bumonData Is Nothing = False AndAlso bumonData.M_CmmZaiKomonsakiBumonInfo.Count = 1 Then
                    retBumonCode = bumonData.M_CmmZaiKomonsakiBumonInfo(0).BumonCode
                End If

            End If
        End If


        Return retBumonCode

    End Function

    ''' <summary>
    ''' Protected Overridable, so a derived class can supply a different ZaiFw2DenpyoSearchLogic;
    ''' CheckShiwakeError calls it once per pattern.
    ''' </summary>
    Protected Overridable Function createDenpyoSerchBL() As Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic.ZaiFw2DenpyoSearchLogic
        Return New Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic.ZaiFw2DenpyoSearchLogic
    End Function

    ''' <summary>
    ''' Returns value cut or padded to exactly byteLength Shift_JIS bytes; prefixes grow one
    ''' character at a time, and the first prefix that exceeds byteLength is dropped back one
    ''' character and padded, so a two-byte character at the limit is not split: with 12, an 11-byte
    ''' prefix plus a two-byte character gives 13 bytes, so the 11-byte prefix plus one space is
    ''' returned.
    ''' </summary>
    Private Function RightBPadRightSpace(ByVal value As String, ByVal byteLength As Integer) As String

        Dim byteCount As Integer

        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_Jis")

        For I As Integer = 1 To value.Length

            byteCount = enc.GetByteCount(value.Substring(0, I))

            If byteLength < byteCount Then
                Return value.Substring(0, I - 1) + Space(byteCount - byteLength)
            End If

            ' An exact fit returns the prefix with no padding.
            If byteCount = byteLength Then
                Return value.Substring(0, I)
            End If
        Next

        ' Reached only when the whole string fits; "AB" with 12 gives "AB" plus 10 spaces, and an
        ' empty string gives 12 spaces.
        byteCount = enc.GetByteCount(value)
        Return value + Space(byteLength - byteCount)

    End Function

#End Region

End Class
