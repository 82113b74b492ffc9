' Answers questions about a client's finance department hierarchy, which is held as parent links
' in the department master. GetChildBumon finds the departments of one level under a department,
' either through parent links walked by IsUnder or through the aggregation settings.
' GetBumonNinzuInfo uses it to sum the headcount and area of lowest-level descendants for higher
' departments. Each public call reloads the masters from the database, and the methods keep no
' fields.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 部門の階層（M_CmmZaiKomonsakiBumonInfo の ParentBumonNaibuID）をたどるロジック
''' </summary>
Public Class ZaiFw2BumonLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 部門の配下（その部門自身を含む）のうち、部門レベルが bumonLevel の部門。任意集計先（共通費部門区分 2）は
    ''' 階層を持たず、任意集計先設定（M_ZaiBumonHaifuShukei）で集計する部門がその配下。
    ''' 部門が登録されていなければ空のデータセット。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonNaibuID">親部門の部門内部ID</param>
    ''' <param name="bumonLevel">取得する部門レベル（"0" は最下位の部門）</param>
    Public Function GetChildBumon(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer, ByVal bumonLevel As String) As CmmZaiKomonsakiBumonInfoData
        ' Loads every finance department row of the client once; both the level filter and
        ' IsUnder's parent lookups read this one copy.
        Dim all As CmmZaiKomonsakiBumonInfoData = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmZaiKomonsakiBumonInfoData)
        Dim result As New CmmZaiKomonsakiBumonInfoData
        ' Aggregation settings loaded with kind "2" whose BumonNaibuID is the requested
        ' department; each row's HaihusakiBumonNaibuID names a department counted under it even
        ' without a parent link.
        Dim shukei() As DataRow = New Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac().SelectInfoFw2KyotsuhiBumon(userContext.JimushoID, userContext.Komonsaki.NaibuID, "2").Tables(0).Select("BumonNaibuID = " & bumonNaibuID)

        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In all.M_CmmZaiKomonsakiBumonInfo
            ' Levels are compared as exact strings, so "0" matches only "0"; bumonLevel must not
            ' be Nothing, since Equals is called on it.
            If Not bumonLevel.Equals(Convert.ToString(row("BumonLevel"))) Then Continue For
            ' Example: with 10 at level 2, 20 at level 1 under 10, and 30 at level 0 under 20,
            ' asking for 10 at level "0" takes 30 by the chain 30 to 20 to 10. A parentless
            ' level-0 row 40 is taken only if a setting names 40. The requested department itself
            ' passes when its own level matches.
            If IsUnder(all, row, bumonNaibuID) OrElse shukei.Any(Function(s) CInt(s("HaihusakiBumonNaibuID")) = row.BumonNaibuID) Then
                result.M_CmmZaiKomonsakiBumonInfo.ImportRow(row)
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' 指定した部門の人数・面積（M_ZaiBumonNinzuMenseki）。人数・面積は最下位（部門レベル "0"）の部門にだけ
    ''' 入力されるため、配下を持つ部門は配下の最下位部門の値を設定区分・月ごとに合計した行を、その部門の
    ''' 部門内部IDで返す。人数・面積を入力していない設定区分は各月 0 の行。登録されていない部門、重ねて指定された
    ''' 部門は行を返さない。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonNaibuID">部門内部IDの配列</param>
    Public Function GetBumonNinzuInfo(ByVal userContext As UserContextData, ByVal bumonNaibuID() As Integer) As ZaiBumonNinzuMensekiData
        Dim all As ZaiBumonNinzuMensekiData = DirectCast(New ZaiBumonNinzuMensekiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBumonNinzuMensekiData)
        Dim bumon As CmmZaiKomonsakiBumonInfoData = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmZaiKomonsakiBumonInfoData)
        Dim result As New ZaiBumonNinzuMensekiData
        result.EnforceConstraints = False

        ' A Nothing array still costs both loads above and yields an empty dataset.
        If bumonNaibuID Is Nothing Then Return result
        Dim done As New List(Of Integer)
        For Each id As Integer In bumonNaibuID
            ' An ID given twice is handled once, so its rows are not imported or summed again.
            If done.Contains(id) Then Continue For
            done.Add(id)
            Dim found() As DataRow = bumon.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " & id)
            If found.Length = 0 Then Continue For

            If "0".Equals(Convert.ToString(found(0)("BumonLevel"))) Then
                For Each row As DataRow In all.M_ZaiBumonNinzuMenseki.Select("BumonNaibuID = " & id, "SetteiKbn")
                    result.M_ZaiBumonNinzuMenseki.ImportRow(row)
                Next
            Else
                '配下の最下位部門を設定区分ごとに合計する
                For Each child As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In GetChildBumon(userContext, id, "0").M_CmmZaiKomonsakiBumonInfo
                    For Each row As DataRow In all.M_ZaiBumonNinzuMenseki.Select("BumonNaibuID = " & child.BumonNaibuID)
                        ' Finds the running total for this department and setting kind; a quote
                        ' inside SetteiKbn is doubled so the filter expression stays valid.
                        Dim sums() As DataRow = result.M_ZaiBumonNinzuMenseki.Select("BumonNaibuID = " & id & " AND SetteiKbn = '" & Convert.ToString(row("SetteiKbn")).Replace("'", "''") & "'")
                        Dim sum As DataRow
                        If sums.Length = 0 Then
                            sum = result.M_ZaiBumonNinzuMenseki.NewRow()
                            sum("JimushoID") = row("JimushoID")
                            sum("NaibuID") = row("NaibuID")
                            sum("BumonNaibuID") = id
                            sum("SetteiKbn") = row("SetteiKbn")
                            ' Key columns come from the descendant's row, but level and
                            ' common-cost mark come from the requested department, so the total
                            ' reads as that department's own row.
                            sum("BumonLevel") = found(0)("BumonLevel")
                            sum("KyotsuhiBumon") = found(0)("KyotsuhiBumon")
                            result.M_ZaiBumonNinzuMenseki.Rows.Add(sum)
                        Else
                            sum = sums(0)
                        End If
                        For tsuki As Integer = 1 To 13
                            Dim col As String = "Tsuki" & tsuki
                            If row.IsNull(col) Then Continue For
                            ' A null descendant month is skipped, and the first non-null one is
                            ' taken as is. Example: months 3, null and 2 give 5; if every value is
                            ' null, the month stays null.
                            If sum.IsNull(col) Then
                                sum(col) = row(col)
                            Else
                                sum(col) = CDec(sum(col)) + CDec(row(col))
                            End If
                        Next
                    Next
                Next
            End If

            ' 人数・面積を入力していない設定区分（1 営業人数、2 製造人数、3 面積）は、人数・面積の入力画面が
            ' 部門ごとに作るのと同じく、各月 0 の行にする
            For Each settei As String In New String() {"1", "2", "3"}
                ' Runs for lowest-level departments too; a setting kind that is present with null
                ' months counts as present and gets no zero row.
                If result.M_ZaiBumonNinzuMenseki.Select("BumonNaibuID = " & id & " AND SetteiKbn = '" & settei & "'").Length > 0 Then Continue For
                Dim zero As DataRow = result.M_ZaiBumonNinzuMenseki.NewRow()
                zero("JimushoID") = found(0)("JimushoID")
                zero("NaibuID") = found(0)("NaibuID")
                zero("BumonNaibuID") = id
                zero("SetteiKbn") = settei
                zero("BumonLevel") = found(0)("BumonLevel")
                zero("KyotsuhiBumon") = found(0)("KyotsuhiBumon")
                For tsuki As Integer = 1 To 13
                    zero("Tsuki" & tsuki) = 0D
                Next
                result.M_ZaiBumonNinzuMenseki.Rows.Add(zero)
            Next
        Next

        Return result
    End Function

    ''' <summary>部門自身か、親部門をたどって bumonNaibuID に着くか（循環していれば False）</summary>
    Private Shared Function IsUnder(ByVal all As CmmZaiKomonsakiBumonInfoData, ByVal row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, ByVal bumonNaibuID As Integer) As Boolean
        Dim current As DataRow = row
        ' At most Count + 1 steps, enough to walk a chain through every row; a loop of parent
        ' links that never reaches the target ends here with False.
        For depth As Integer = 0 To all.M_CmmZaiKomonsakiBumonInfo.Count
            If CInt(current("BumonNaibuID")) = bumonNaibuID Then Return True
            If current.IsNull("ParentBumonNaibuID") Then Return False
            Dim parentID As Integer = CInt(current("ParentBumonNaibuID"))
            If parentID = CInt(current("BumonNaibuID")) Then Return False
            Dim found() As DataRow = all.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " & parentID)
            ' A parent ID with no row in the master ends the chain as not under the target.
            If found.Length = 0 Then Return False
            current = found(0)
        Next
        Return False
    End Function

End Class
