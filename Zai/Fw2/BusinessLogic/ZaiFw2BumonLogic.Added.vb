' Keeps the finance department hierarchy and its copy in the common department master in step.
' SetParentBumon sets parent links in memory from display order and level. CopyBumonTable rebuilds
' the client's common department rows from the stored finance rows in one transaction. The two
' share no state and neither calls the other, so their order is left to the caller.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiFw2BumonLogic

    ''' <summary>
    ''' 部門の親部門を決める。部門登録(060 frmZaiBmInput)が保存の前に、表示順(SortNumber)を付けた部門を渡す。
    ''' 親は、表示順で前にある部門のうち、いちばん近い、階層(BumonLevel)が上の部門(年度更新が新設部門の親を
    ''' 決めるのと同じ規則、ZaiTransferLogic.2.vb)。なければ親なし。共通費部門(KyotsuhiBumon が "0" 以外)は扱わない。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonInfoDs">保存する部門</param>
    Public Function SetParentBumon(ByVal userContext As UserContextData, ByVal bumonInfoDs As CmmZaiKomonsakiBumonInfoData) As CmmZaiKomonsakiBumonInfoData
        ' Common-cost departments are neither given a parent nor chosen as one; the rest are
        ' walked in SortNumber order.
        Dim rows() As DataRow = bumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select("KyotsuhiBumon = '0'", "SortNumber ASC")
        For i As Integer = 0 To rows.Length - 1
            Dim row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = DirectCast(rows(i), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
            row.NParentBumonNaibuID = DBNull.Value
            ' Scans backward for the nearest earlier row with a larger BumonLevel. Example with
            ' levels 2, 1, 0, 0, 1, 0 at positions 0 to 5: positions 1 and 4 get position 0,
            ' positions 2 and 3 get 1, and 5 gets 4; position 0 finds none.
            For j As Integer = i - 1 To 0 Step -1
                Dim before As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = DirectCast(rows(j), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                If row.BumonLevel < before.BumonLevel Then
                    row.ParentBumonNaibuID = before.BumonNaibuID
                    Exit For
                End If
            Next
        Next
        Return bumonInfoDs
    End Function

    ''' <summary>
    ''' 財務の部門マスタ(M_CmmZaiKomonsakiBumonInfo)を共通の部門マスタ(M_CmmKomonsakiBumonInfo)へ写す。
    ''' 部門登録(060 frmZaiBmInput)が保存の直後に呼ぶ。顧問先の共通部門を全件削除してから、共通費部門でない
    ''' 部門を入れ直す（年度更新の部門の作り直しと同じ二つの DAC を一つのトランザクションで）。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub CopyBumonTable(ByVal userContext As UserContextData)
        Using con As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' Delete and insert share this transaction, so a failing insert rolls back the delete
            ' and the common master keeps its old rows.
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()
            Try
                Dim cmmdacBumonInfo As New Common2.DataAccess.CmmKomonsakiBumonInfoDac
                Dim cmmzaidacBumonInfo As New Common2.DataAccess.CmmZaiKomonsakiBumonInfoDac
                cmmdacBumonInfo.DeleteInfoCmmBumonInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                cmmzaidacBumonInfo.InsertInfoFw2BumonInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID, con, trans, userContext.SubSystemVersion)
                trans.Commit()
            Catch
                ' Any failure, including one in the commit, undoes both steps, and the exception
                ' is rethrown to the caller.
                trans.Rollback()
                Throw
            End Try
        End Using
    End Sub

End Class
