' Loads budget rows for account items and for total items, both company-wide and per department,
' and returns them as datasets with no pending changes. Each account row has null months set to 0
' and a yearly amount equal to the sum of its twelve months. ShukeiGokeiYosan then derives the
' total-item amounts from those account amounts. It groups account rows and total rows under their
' ShukeisakiNaibuID parent, and CalcGokei walks that tree recursively, applying the sign from
' GetSign and keeping each total's result for reuse. The department variant first adds other
' departments' budgets, then merges account and total rows into one table marked by KamokuKbn.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

''' <summary>
''' 予算情報取得ロジック
''' 勘定科目の予算（年額は12か月の合計）と、合計科目の予算（集計先内部IDで勘定科目・合計科目の
''' 予算を正負区分の符号付きで積み上げた額）を、全社・部門別に返します。
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiMsYosanLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Serves as both the month loop bound and the upper bound of the gaku arrays, so those arrays
    ''' run 0 to 12 and index 0 is never used.
    ''' </summary>
    Private Const MonthCount As Integer = 12
    ''' <summary>
    ''' Values written to the merged department table: "0" marks account rows copied from the
    ''' department budget, "1" marks imported total-item rows.
    ''' </summary>
    Private Const KamokuKbnKanjo As String = "0"
    Private Const KamokuKbnGokei As String = "1"

    ''' <summary>
    ''' 科目予算情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>勘定科目予算（未登録の月は0、年額は月額の合計）</returns>
    Public Function GetKamokuYosanInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuYosanData
        Dim dac As New ZaiMsYosanDac
        Dim ds As CZaiKamokuYosanData = CType(dac.SelectInfoMsYosan(kiKbn, userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiKamokuYosanData)

        For Each row As DataRow In ds.C_ZaiKamokuYosan.Rows
            SetNenYosanGaku(row)
        Next
        ' SetNenYosanGaku has just modified every row, so AcceptChanges returns them as Unchanged
        ' rather than Modified.
        ds.AcceptChanges()

        Return ds
    End Function

    ''' <summary>
    ''' 合計科目予算情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>合計科目予算（勘定科目予算を集計先で積み上げた額）</returns>
    Public Function GetGokeiKamokuYosanInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiGokeiKamokuYosanData
        ' The account amounts the totals are built from come from this call, already zero-filled.
        Dim kamokuDs As CZaiKamokuYosanData = Me.GetKamokuYosanInfo(userContext, kiKbn)

        Dim dac As New ZaiMsGokeiyosanDac
        Dim ds As CZaiGokeiKamokuYosanData = CType(dac.SelectInfoMsGokeiYosan(userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiGokeiKamokuYosanData)

        ' Select() with no filter passes every row of each table; ShukeiGokeiYosan writes the
        ' amounts into the total rows in place.
        ShukeiGokeiYosan(kamokuDs.C_ZaiKamokuYosan.Select(), ds.C_ZaiGokeiKamokuYosan.Select())
        ds.AcceptChanges()

        Return ds
    End Function

    ''' <summary>
    ''' 部門科目予算情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="bumonNaibuID">部門内部ID（部門ごとに行を返す）</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>部門別勘定科目予算</returns>
    Public Function GetBumonYosanInfo(ByVal userContext As UserContextData, _
                    ByVal bumonNaibuID() As Integer, ByVal kiKbn As Integer) As CZaiBumonKamokuYosanData
        Dim ret As New CZaiBumonKamokuYosanData

        ' Distinct keeps a department passed twice from having its rows imported twice; an empty
        ' array gives an empty dataset.
        For Each id As Integer In bumonNaibuID.Distinct()
            For Each row As DataRow In Me.SelectBumonKamokuYosan(userContext, id, kiKbn).C_ZaiBumonKamokuYosan.Rows
                ret.C_ZaiBumonKamokuYosan.ImportRow(row)
            Next
        Next
        ret.AcceptChanges()

        Return ret
    End Function

    ''' <summary>
    ''' 部門合計科目予算情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="bumonNaibuID">部門内部ID（部門ごとに行を返す）</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>部門ごとの勘定科目予算（科目区分"0"、合計内部IDは科目内部ID）と合計科目予算（科目区分"1"）</returns>
    Public Function GetGokeiBumonYosanInfo(ByVal userContext As UserContextData, _
                    ByVal bumonNaibuID() As Integer, ByVal kiKbn As Integer) As CZaiBumonGokeiKamokuYosanData
        Dim ret As New CZaiBumonGokeiKamokuYosanData
        Dim gokeiDac As New ZaiMsBumonGokeiKamokuYosanDac

        For Each id As Integer In bumonNaibuID.Distinct()
            Dim kamokuDs As CZaiBumonKamokuYosanData = Me.SelectBumonKamokuYosan(userContext, id, kiKbn)
            ' 任意集計先（部門配賦集計の区分"2"）の予算は、集計する部門の予算を加えた額
            For Each shukei As DataRow In New Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac().SelectInfoFw2KyotsuhiBumon(userContext.JimushoID, userContext.Komonsaki.NaibuID, "2").Tables(0).Select("BumonNaibuID = " & id)
                ' The added budget is fetched fresh, without its own additions, so additions go
                ' one level deep only.
                AddYosanGaku(kamokuDs, Me.SelectBumonKamokuYosan(userContext, CInt(shukei("HaihusakiBumonNaibuID")), kiKbn))
            Next
            Dim gokeiDs As CZaiBumonGokeiKamokuYosanData = CType(gokeiDac.SelectInfoMsGokeiKamokuYosan(userContext, id), CZaiBumonGokeiKamokuYosanData)

            ' Totals are computed after the additions, so total items include the added budgets.
            ShukeiGokeiYosan(kamokuDs.C_ZaiBumonKamokuYosan.Select(), gokeiDs.C_ZaiBumonGokeiKamokuYosan.Select())

            ' Account rows are reshaped into the total table: the account's ID, code and Total*
            ' classification columns fill the Gokei*, HyoKbn, LevelKbn and SeifuKbn columns.
            For Each src As DataRow In kamokuDs.C_ZaiBumonKamokuYosan.Rows
                Dim dst As DataRow = ret.C_ZaiBumonGokeiKamokuYosan.NewRow()
                dst("BumonNaibuID") = src("BumonNaibuID")
                dst("BumonCode") = src("BumonCode")
                dst("KamokuKbn") = KamokuKbnKanjo
                dst("GokeiNaibuID") = src("KamokuNaibuID")
                dst("GokeiCode") = src("KamokuCode")
                dst("GokeiCodeChar") = src("KamokuCodeChar")
                dst("HyojiName") = src("HyojiName")
                dst("HyoKbn") = src("TotalHyoKbn")
                dst("LevelKbn") = src("TotalLevelKbn")
                dst("SeifuKbn") = src("TotalSeifuKbn")
                dst("ShukeisakiNaibuID") = src("ShukeisakiNaibuID")
                CopyYosanGaku(src, dst)
                ret.C_ZaiBumonGokeiKamokuYosan.Rows.Add(dst)
            Next

            For Each src As DataRow In gokeiDs.C_ZaiBumonGokeiKamokuYosan.Rows
                ' The flag is set on the source row before ImportRow, so the imported copy carries
                ' "1".
                src("KamokuKbn") = KamokuKbnGokei
                ret.C_ZaiBumonGokeiKamokuYosan.ImportRow(src)
            Next
        Next
        ret.AcceptChanges()

        Return ret
    End Function

    ''' <summary>
    ''' 1部門の勘定科目予算を取得し、年額を設定します。
    ''' </summary>
    Private Function SelectBumonKamokuYosan(ByVal userContext As UserContextData, _
                    ByVal bumonNaibuID As Integer, ByVal kiKbn As Integer) As CZaiBumonKamokuYosanData
        Dim dac As New ZaiMsBumonYosanDac
        Dim ds As CZaiBumonKamokuYosanData = CType(dac.SelectInfoMsKamokuYosan(bumonNaibuID, kiKbn, userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiBumonKamokuYosanData)

        For Each row As DataRow In ds.C_ZaiBumonKamokuYosan.Rows
            SetNenYosanGaku(row)
        Next

        Return ds
    End Function

    ''' <summary>
    ''' 未登録（Null）の月額を0とし、年額に12か月の合計を設定します。
    ''' </summary>
    Private Sub SetNenYosanGaku(ByVal row As DataRow)
        Dim nenGaku As Decimal = 0
        For month As Integer = 1 To MonthCount
            ' Writing the replaced value back makes a null month a stored 0. Example: months 100
            ' and 50 with the other ten null give NenYosanGaku 150.
            Dim gaku As Decimal = NullReplace.NDec(row("YosanGaku" & month))
            row("YosanGaku" & month) = gaku
            nenGaku += gaku
        Next
        row("NenYosanGaku") = nenGaku
    End Sub

    ''' <summary>
    ''' 集計する部門の勘定科目予算を、同じ勘定科目の行に加えます。
    ''' </summary>
    Private Sub AddYosanGaku(ByVal ds As CZaiBumonKamokuYosanData, ByVal meisaiDs As CZaiBumonKamokuYosanData)
        For Each meisai As DataRow In meisaiDs.C_ZaiBumonKamokuYosan.Rows
            ' Amounts are added only to rows with the same KamokuNaibuID; an account present only
            ' in the added department has no row here and is dropped.
            For Each row As DataRow In ds.C_ZaiBumonKamokuYosan.Select("KamokuNaibuID = " & NullReplace.NInt(meisai("KamokuNaibuID")))
                ' Adding the yearly amounts directly stays consistent, because both yearly values
                ' are already the sums of the monthly amounts being added below.
                row("NenYosanGaku") = NullReplace.NDec(row("NenYosanGaku")) + NullReplace.NDec(meisai("NenYosanGaku"))
                For month As Integer = 1 To MonthCount
                    row("YosanGaku" & month) = NullReplace.NDec(row("YosanGaku" & month)) + NullReplace.NDec(meisai("YosanGaku" & month))
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Only the yearly and twelve monthly amounts are copied; IDs and classification columns are
    ''' left untouched.
    ''' </summary>
    Private Sub CopyYosanGaku(ByVal src As DataRow, ByVal dst As DataRow)
        dst("NenYosanGaku") = src("NenYosanGaku")
        For month As Integer = 1 To MonthCount
            dst("YosanGaku" & month) = src("YosanGaku" & month)
        Next
    End Sub

    ''' <summary>
    ''' 合計科目の予算額を集計します。合計科目の額は、集計先内部IDにその合計科目を持つ勘定科目
    ''' （符号は合計正負区分）と合計科目（符号は正負区分）の額の和です。正負区分"P"は加算、"M"は減算、
    ''' それ以外は集計しません。自身を集計先とする合計科目は自身に集計しません。
    ''' </summary>
    ''' <param name="kamokuRows">勘定科目予算行（KamokuNaibuID, TotalSeifuKbn, ShukeisakiNaibuID, 金額）</param>
    ''' <param name="gokeiRows">合計科目行（GokeiNaibuID, SeifuKbn, ShukeisakiNaibuID）。金額を設定します。</param>
    Private Sub ShukeiGokeiYosan(ByVal kamokuRows() As DataRow, ByVal gokeiRows() As DataRow)
        Dim gokeiByID As New Dictionary(Of Integer, DataRow)
        For Each gokei As DataRow In gokeiRows
            Dim id As Integer = NullReplace.NInt(gokei("GokeiNaibuID"))
            ' Only the first row per GokeiNaibuID is computed; later duplicates receive its
            ' amounts at the end.
            If Not gokeiByID.ContainsKey(id) Then
                gokeiByID.Add(id, gokei)
            End If
        Next

        ' 集計先ごとの、符号付きで積み上げる子（勘定科目・合計科目）
        Dim kamokuChildren As New Dictionary(Of Integer, List(Of DataRow))
        For Each kamoku As DataRow In kamokuRows
            ' Every account row becomes a child of its ShukeisakiNaibuID whatever its sign; a zero
            ' sign only removes it at summing time.
            AddChild(kamokuChildren, NullReplace.NInt(kamoku("ShukeisakiNaibuID")), kamoku)
        Next
        Dim gokeiChildren As New Dictionary(Of Integer, List(Of DataRow))
        For Each gokei As DataRow In gokeiRows
            Dim shukeisaki As Integer = NullReplace.NInt(gokei("ShukeisakiNaibuID"))
            ' A total item whose parent is itself is not listed as its own child, so it is not
            ' added into itself.
            If shukeisaki <> NullReplace.NInt(gokei("GokeiNaibuID")) Then
                AddChild(gokeiChildren, shukeisaki, gokei)
            End If
        Next

        Dim amounts As New Dictionary(Of Integer, Decimal())
        For Each id As Integer In gokeiByID.Keys
            ' Each top-level total starts a new visiting set, but amounts is shared, so a subtotal
            ' computed once is reused. Example: total 10 holds account A (P, 100) and total 20
            ' (M), which holds account B (P, 30); 20 gives 30, and 10 gives 100 − 30 = 70.
            Dim gaku() As Decimal = CalcGokei(id, kamokuChildren, gokeiChildren, amounts, New HashSet(Of Integer))
            Dim row As DataRow = gokeiByID(id)
            Dim nenGaku As Decimal = 0
            For month As Integer = 1 To MonthCount
                row("YosanGaku" & month) = gaku(month)
                nenGaku += gaku(month)
            Next
            row("NenYosanGaku") = nenGaku
        Next
        ' 同じ合計内部IDの重複行にも同じ額を設定する
        For Each row As DataRow In gokeiRows
            ' The key always exists, because the first loop added every GokeiNaibuID found in
            ' these rows.
            If gokeiByID(NullReplace.NInt(row("GokeiNaibuID"))) IsNot row Then
                CopyYosanGaku(gokeiByID(NullReplace.NInt(row("GokeiNaibuID"))), row)
            End If
        Next
    End Sub

    Private Sub AddChild(ByVal children As Dictionary(Of Integer, List(Of DataRow)), ByVal parentID As Integer, ByVal child As DataRow)
        If Not children.ContainsKey(parentID) Then
            children.Add(parentID, New List(Of DataRow))
        End If
        children(parentID).Add(child)
    End Sub

    ''' <summary>
    ''' 合計科目1件の月額（添字1～12）を求めます。循環する集計先は一度だけたどります。
    ''' </summary>
    Private Function CalcGokei(ByVal gokeiID As Integer, _
                               ByVal kamokuChildren As Dictionary(Of Integer, List(Of DataRow)), _
                               ByVal gokeiChildren As Dictionary(Of Integer, List(Of DataRow)), _
                               ByVal amounts As Dictionary(Of Integer, Decimal()), _
                               ByVal visiting As HashSet(Of Integer)) As Decimal()
        ' A total already computed is returned as is, so shared subtotals are summed only once.
        If amounts.ContainsKey(gokeiID) Then
            Return amounts(gokeiID)
        End If
        Dim gaku(MonthCount) As Decimal
        ' If the ID is already on the current path, the loop is cut here and this branch
        ' contributes zeros; this zero result is not stored in amounts.
        If Not visiting.Add(gokeiID) Then
            Return gaku
        End If

        If kamokuChildren.ContainsKey(gokeiID) Then
            For Each kamoku As DataRow In kamokuChildren(gokeiID)
                Dim sign As Integer = GetSign(kamoku("TotalSeifuKbn"))
                For month As Integer = 1 To MonthCount
                    gaku(month) += sign * NullReplace.NDec(kamoku("YosanGaku" & month))
                Next
            Next
        End If
        If gokeiChildren.ContainsKey(gokeiID) Then
            For Each child As DataRow In gokeiChildren(gokeiID)
                Dim sign As Integer = GetSign(child("SeifuKbn"))
                Dim childGaku() As Decimal = CalcGokei(NullReplace.NInt(child("GokeiNaibuID")), kamokuChildren, gokeiChildren, amounts, visiting)
                For month As Integer = 1 To MonthCount
                    gaku(month) += sign * childGaku(month)
                Next
            Next
        End If

        ' The ID is removed from the path once its sum is done, so reaching the same total through
        ' a different branch is not taken for a loop.
        visiting.Remove(gokeiID)
        amounts(gokeiID) = gaku
        Return gaku
    End Function

    ''' <summary>
    ''' 正負区分の符号："P"は1、"M"は-1、それ以外は0（集計しない）
    ''' </summary>
    Private Function GetSign(ByVal seifuKbn As Object) As Integer
        ' ToUpper makes the match case-insensitive, so "p" also adds; any other value gives 0 and
        ' the row adds nothing.
        Select Case NullReplace.NStr(seifuKbn).ToUpper()
            Case "P"
                Return 1
            Case "M"
                Return -1
            Case Else
                Return 0
        End Select
    End Function

End Class
