Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ZaiFw2BumonLogic

    ''' <summary>
    ''' 財務の部門マスタ(M_CmmZaiKomonsakiBumonInfo)を共通の部門マスタ(M_CmmKomonsakiBumonInfo)へ写す。
    ''' 部門登録(060 frmZaiBmInput)が保存の直後に呼ぶ。顧問先の共通部門を全件削除してから、共通費部門でない
    ''' 部門を入れ直す（年度更新の部門の作り直しと同じ二つの DAC を一つのトランザクションで）。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub CopyBumonTable(ByVal userContext As UserContextData)
        Using con As SqlClient.SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()
            Try
                Dim cmmdacBumonInfo As New Common2.DataAccess.CmmKomonsakiBumonInfoDac
                Dim cmmzaidacBumonInfo As New Common2.DataAccess.CmmZaiKomonsakiBumonInfoDac
                cmmdacBumonInfo.DeleteInfoCmmBumonInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                cmmzaidacBumonInfo.InsertInfoFw2BumonInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID, con, trans, userContext.SubSystemVersion)
                trans.Commit()
            Catch
                trans.Rollback()
                Throw
            End Try
        End Using
    End Sub

End Class
