' Keeps an in-memory stack of journal rows in C_ZaiTannitsuInfo across calls, grouped by the
' internal IDs recorded for each KomonsakiID. Every public method except AllCount and the Update
' methods first calls CheckKomonsakiID, which either registers the caller's NaibuID with its
' fiscal-year label or moves every entry under the old KomonsakiID to the new one. SetStackShiwake
' adds or overwrites rows and keeps their input order in InputSortNumber. GetStackShiwake, Count
' and DeleteNoneTarget share one DataView and each overwrites its RowFilter, so a filter set by
' one call stays in place until the next. Each method that changes rows ends with AcceptChanges,
' so stored rows never hold pending states.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Public Class ZaiFwShiwakeStakerData
    ''' <summary>
    ''' Holds one entry per NaibuID; several NaibuIDs may share one KomonsakiID, and each keeps its
    ''' own fiscal-year range and label.
    ''' </summary>
    Private Class KomonsakiData
        Public KomonsakiID As String
        Public KomonsakiNaibuID As Integer
        Public FromJigyoNendo As Date
        Public ToJigyoNendo As Date
        '年度
        Public Nendo As String
    End Class
    ''' <summary>
    ''' Entries are only added or relabelled, never removed, and CheckKomonsakiID adds at most one
    ''' entry per NaibuID.
    ''' </summary>
    Private _komonsakiInfo As New List(Of KomonsakiData)
    Private _ShiwakeStaker As CZaiTannitsuInfoData
    ''' <summary>
    ''' This sorted view over the stack is reused by every filtering method.
    ''' </summary>
    Private _View As DataView
    Private dtUtil As New DateUtil

    Public Sub New()
        _ShiwakeStaker = New CZaiTannitsuInfoData
        ' With no primary key, duplicates are found by hand in SetStackShiwake, matching
        ' JimushoID, NaibuID and SerialNumber.
        _ShiwakeStaker.C_ZaiTannitsuInfo.PrimaryKey = Nothing
        _View = _ShiwakeStaker.C_ZaiTannitsuInfo.DefaultView
        ' The sort makes GetStackShiwake return rows in the order they were first stacked.
        _View.Sort = "InputSortNumber ASC"
    End Sub

    Public Sub SetStackShiwake(ByVal usercontext As UserContextData, ByVal shiwakeData As List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow))
        CheckKomonsakiID(usercontext)
        ' The next number continues after the highest InputSortNumber across all stacked rows: an
        ' empty table gives 1, and rows numbered 1 to 5 give 6.
        Dim cnt As Integer = If(_ShiwakeStaker.C_ZaiTannitsuInfo.Rows.Count = 0, 0, _ShiwakeStaker.C_ZaiTannitsuInfo.Max(Function(x) x.InputSortNumber)) + 1
        For Each data As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In shiwakeData
            ' The match uses the incoming row's own IDs, not the caller's context.
            Dim row = _ShiwakeStaker.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) _
                        x.JimushoID = data.JimushoID AndAlso
                        x.NaibuID = data.NaibuID AndAlso
                        x.SerialNumber = data.SerialNumber)
            '更新データがない場合追加項目を設定して追加
            If row Is Nothing Then
                row = _ShiwakeStaker.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
                row.ItemArray = data.ItemArray
                ' New rows take the same running number for DenpyoKanriNumber and InputSortNumber,
                ' so both stay unique among added rows.
                row.DenpyoKanriNumber = cnt
                row.InputSortNumber = cnt
                _ShiwakeStaker.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(row)
                cnt += 1
            Else
                '上書き時入力順は維持
                Dim sort = row.InputSortNumber
                ' Copying ItemArray overwrites every column, including InputSortNumber, so the
                ' saved order is written back on the next line.
                row.ItemArray = data.ItemArray
                row.InputSortNumber = sort
            End If
        Next
        ' Committing here leaves all rows Unchanged, so later Delete calls remove them outright
        ' once changes are accepted.
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub

    Public Function GetStackShiwake(ByVal usercontext As UserContextData) As CZaiTannitsuInfoData
        CheckKomonsakiID(usercontext)
        ' The filter lists every NaibuID under the caller's KomonsakiID, for example "NaibuID
        ' IN(3,7)"; because CheckKomonsakiID has just run, the list always holds at least the
        ' caller's NaibuID.
        _View.RowFilter = String.Format("NaibuID IN({0})", String.Join(",", _komonsakiInfo.Where(Function(x) x.KomonsakiID = usercontext.Komonsaki.KomonsakiID).Select(Function(x) x.KomonsakiNaibuID.ToString()).ToArray()))
        Dim retData As New CZaiTannitsuInfoData
        ' Without a key, Merge appends every filtered row, and the caller receives copies made by
        ' ToTable rather than the stacked rows themselves.
        retData.C_ZaiTannitsuInfo.PrimaryKey = Nothing
        retData.Merge(_View.ToTable)
        Return retData

    End Function
    Public Sub DropStackShiwake(ByVal usercontext As UserContextData)
        CheckKomonsakiID(usercontext)
        ' Rows are dropped for all NaibuIDs of the KomonsakiID, but only within the caller's
        ' JimushoID; the entries in _komonsakiInfo are kept.
        Dim list = _komonsakiInfo.Where(Function(x) x.KomonsakiID = usercontext.Komonsaki.KomonsakiID).Select(Function(x) x.KomonsakiNaibuID).ToList()
        Dim dropData = _ShiwakeStaker.C_ZaiTannitsuInfo.Where(Function(x) _
            x.JimushoID = usercontext.JimushoID AndAlso _
            list.Contains(x.NaibuID)).ToList()
        For Each row In dropData
            row.Delete()
        Next
        ' Accepting the deletions removes the rows from the table.
        _ShiwakeStaker.AcceptChanges()

    End Sub
    Public Function GetNendo(ByVal usercontext As UserContextData) As IDictionary(Of Integer, String)
        ' The keys are NaibuIDs ordered by fiscal-year start, and the values are the labels built
        ' in CheckKomonsakiID.
        CheckKomonsakiID(usercontext)
        '和暦に変換して返す.
        Return _komonsakiInfo.Where(Function(x) _
            x.KomonsakiID = usercontext.Komonsaki.KomonsakiID).OrderBy(Function(x) x.FromJigyoNendo).ToDictionary(Function(x) x.KomonsakiNaibuID, Function(x2) x2.Nendo)
    End Function

    Public Function Count(ByVal usercontext As UserContextData) As Integer
        CheckKomonsakiID(usercontext)
        ' Uses the same filter as GetStackShiwake and leaves it set on the view.
        _View.RowFilter = String.Format("NaibuID IN({0})", String.Join(",", _komonsakiInfo.Where(Function(x) x.KomonsakiID = usercontext.Komonsaki.KomonsakiID).Select(Function(x) x.KomonsakiNaibuID.ToString()).ToArray()))
        Return _View.Count
    End Function

    Public Function AllCount(ByVal usercontext As UserContextData) As Integer
        ' Counts rows for every client and office; usercontext is not used.
        Return _ShiwakeStaker.C_ZaiTannitsuInfo.Rows.Count
    End Function
    Public Sub DeleteNoneTarget(ByVal usercontext As UserContextData)
        CheckKomonsakiID(usercontext)
        ' The NOT IN filter selects rows of every other KomonsakiID in all offices, so only the
        ' caller's group survives.
        _View.RowFilter = String.Format("NaibuID NOT IN({0})", String.Join(",", _komonsakiInfo.Where(Function(x) x.KomonsakiID = usercontext.Komonsaki.KomonsakiID).Select(Function(x) x.KomonsakiNaibuID.ToString()).ToArray()))
        For Each row As DataRowView In _View
            row.Row.Delete()
        Next
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Only rows of the caller's JimushoID and NaibuID are patched, for each account row in
    ''' modifyData.
    ''' </summary>
    Public Sub UpdateKamokuData(ByVal usercontext As UserContextData, ByVal modifyData As ZaiKanjoKamokuData)
        For Each mkan As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In modifyData.M_ZaiKanjoKamoku.Rows
            '対象データ取得
            For Each row In _ShiwakeStaker.C_ZaiTannitsuInfo.Where(Function(x) _
                    x.JimushoID = usercontext.JimushoID AndAlso
                    x.NaibuID = usercontext.Komonsaki.NaibuID AndAlso
                    (x.KariKamokuNaibuID = mkan.KamokuNaibuID OrElse x.KashiKamokuNaibuID = mkan.KamokuNaibuID))
                '更新内容をレコードに設定
                If row.KariKamokuNaibuID = mkan.KamokuNaibuID Then
                    ' ShiyoKbn "0" clears the whole debit side: a null code, empty names, a
                    ' three-space sub-account code and an empty department code.
                    If mkan.ShiyoKbn = "0" Then
                        row.SetKariKamokuCodeNull()
                        row.KariKamokuName = String.Empty
                        row.KariHojoCode = Space(3)
                        row.KariHojoName = String.Empty
                        row.KariBumonCode = String.Empty
                    Else
                        row.KariKamokuCode = mkan.KamokuCode    '仕様:科目は更新必須項目とする
                        row.KariKamokuName = mkan.HyojiName
                        ' If sub-accounts are not in use for the account, the sub-account is reset
                        ' to the same three-space blank.
                        If Not mkan.HojoShiyoKbn Then
                            row.KariHojoCode = Space(3)
                            row.KariHojoName = String.Empty
                        End If
                    End If
                End If
                ' The credit side is checked separately, so a row using the account on both sides
                ' has both sides updated.
                If row.KashiKamokuNaibuID = mkan.KamokuNaibuID Then
                    If mkan.ShiyoKbn = "0" Then
                        row.SetKashiKamokuCodeNull()
                        row.KashiKamokuName = String.Empty
                        row.KashiHojoCode = Space(3)
                        row.KashiHojoName = String.Empty
                        row.KashiBumonCode = String.Empty
                    Else
                        row.KashiKamokuCode = mkan.KamokuCode    '仕様:科目は更新必須項目とする
                        row.KashiKamokuName = mkan.HyojiName
                        If Not mkan.HojoShiyoKbn Then
                            row.KashiHojoCode = Space(3)
                            row.KashiHojoName = String.Empty
                        End If
                    End If
                End If
            Next
        Next
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub
    Public Sub UpdateHojoData(ByVal usercontext As UserContextData, ByVal modifyData As ZaiHojoKamokuData)
        For Each mhan As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In modifyData.M_ZaiHojoKamoku.Rows
            '対象データ取得
            For Each row In _ShiwakeStaker.C_ZaiTannitsuInfo.Where(Function(x) _
                x.JimushoID = usercontext.JimushoID AndAlso
                x.NaibuID = usercontext.Komonsaki.NaibuID AndAlso
                ((x.KariKamokuNaibuID = mhan.KamokuNaibuID AndAlso x.KariHojoNaibuID = mhan.HojoNaibuID) OrElse _
                 (x.KashiKamokuNaibuID = mhan.KamokuNaibuID AndAlso x.KashiHojoNaibuID = mhan.HojoNaibuID)))
                '更新内容をレコードに設定
                If row.KariKamokuNaibuID = mhan.KamokuNaibuID AndAlso row.KariHojoNaibuID = mhan.HojoNaibuID Then
                    row.KariHojoCode = mhan.HojoCode         '仕様:科目は更新必須項目とする
                    row.KariHojoName = mhan.HyojiName
                End If
                If row.KashiKamokuNaibuID = mhan.KamokuNaibuID AndAlso row.KashiHojoNaibuID = mhan.HojoNaibuID Then
                    row.KashiHojoCode = mhan.HojoCode         '仕様:科目は更新必須項目とする
                    row.KashiHojoName = mhan.HyojiName
                End If
            Next
        Next
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub
    Public Sub UpdateBumonData(ByVal usercontext As UserContextData, ByVal modifyData As CmmZaiKomonsakiBumonInfoData)
        For Each mbn As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In modifyData.M_CmmZaiKomonsakiBumonInfo.Rows
            '対象データ取得
            For Each row In _ShiwakeStaker.C_ZaiTannitsuInfo.Where(Function(x) _
                x.JimushoID = usercontext.JimushoID AndAlso
                x.NaibuID = usercontext.Komonsaki.NaibuID AndAlso
                (x.KariBumonNaibuID = mbn.BumonNaibuID OrElse x.KashiBumonNaibuID = mbn.BumonNaibuID))
                '更新内容をレコードに設定
                If row.KariBumonNaibuID = mbn.BumonNaibuID Then
                    row.KariBumonCode = mbn.BumonCode   '仕様:部門は更新必須項目とする
                End If
                If row.KashiBumonNaibuID = mbn.BumonNaibuID Then
                    row.KashiBumonCode = mbn.BumonCode  '仕様:部門は更新必須項目とする
                End If
            Next
        Next
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Each array is a pair of old and new serial numbers: {4, 9} renumbers serial 4 to 9 for the
    ''' caller's office and client.
    ''' </summary>
    Public Sub UpdateSerialNumber(ByVal usercontext As UserContextData, ByVal modifyData As List(Of Integer()))
        For Each data As Integer() In modifyData
            Dim row = _ShiwakeStaker.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) _
                        x.JimushoID = usercontext.JimushoID AndAlso
                        x.NaibuID = usercontext.Komonsaki.NaibuID AndAlso
                        x.SerialNumber = data(0))
            ' Pairs are applied in list order, so a later pair sees serial numbers an earlier pair
            ' already changed, and pairs with no match are skipped.
            If row IsNot Nothing Then
                row.SerialNumber = data(1)
            End If
        Next
        _ShiwakeStaker.C_ZaiTannitsuInfo.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Looks the caller up by NaibuID, then either registers it or brings the stored KomonsakiID
    ''' into line with the context.
    ''' </summary>
    Private Sub CheckKomonsakiID(ByVal usercontext As UserContextData)
        Dim komon = _komonsakiInfo.FirstOrDefault(Function(x) x.KomonsakiNaibuID = usercontext.Komonsaki.NaibuID)
        If komon Is Nothing Then
            '行追加の場合
            Dim tmpdate = dtUtil.ToJapaneseEra(usercontext.Komonsaki.FromJigyoNendo)
            ' The label pads the year to width two, so year 5 becomes the era name, then " 5",
            ' then 年度.
            _komonsakiInfo.Add(New KomonsakiData With {.KomonsakiID = usercontext.Komonsaki.KomonsakiID, .KomonsakiNaibuID = usercontext.Komonsaki.NaibuID, .FromJigyoNendo = usercontext.Komonsaki.FromJigyoNendo, .ToJigyoNendo = usercontext.Komonsaki.ToJigyoNendo, .Nendo = String.Format("{0}{1,2}年度", tmpdate.Era, tmpdate.Year)})
        ElseIf komon.KomonsakiID <> usercontext.Komonsaki.KomonsakiID Then
            '課題ID組み換えの場合
            '全件組み換え
            For Each row In _komonsakiInfo.Where(Function(x) _
                x.KomonsakiID = komon.KomonsakiID).ToList()
                row.KomonsakiID = usercontext.Komonsaki.KomonsakiID
            Next
        End If
    End Sub
End Class
