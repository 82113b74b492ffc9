' Gathers four read-only data sets for the current office and client: basic information, the
' taxation category master, client information and early consumption tax refund information. Every
' read uses the same JimushoID, Komonsaki.NaibuID and SubSystemVersion. Each result is stored on
' ZaiMsShiwakeListZaimu2ResultData as its typed data set, and the class has no write path.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeListZaimu2ResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsShiwakeListZaimu2ResultData

        Dim result As New ZaiMsShiwakeListZaimu2ResultData

        Dim BasicDac As New ZaiBasicInfoDac
        Dim KazeiKbnDac As New ZaiKazeiKbnDac
        Dim KomonsakiInfoDac As New CmmKomonsakiInfoDac
        Dim KomonsakiEarlyShohizeiInfoDac As New CmmKomonsakiEarlyShohizeiInfoDac

        '事業年を取得するため基本情報データを取得する
        Dim ds As System.Data.DataSet

        ' One ds variable carries each read in turn, and it is cast and stored before the next
        ' call reuses it.
        ds = BasicDac.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
                            )
        ' DirectCast throws InvalidCastException unless the returned object really is a
        ' ZaiBasicInfoData, and the same holds for the three later casts. Because there is no try
        ' block, such an error reaches the caller unwrapped, just as a database error does.
        result.ZaiBasicInfo = DirectCast(ds, Zai.Fw.Data.ZaiBasicInfoData)

        '申告区分を取得するため課税区分マスタのデータを取得する
        ds = KazeiKbnDac.SelectInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, _
                                Nothing, _
                                Nothing, _
                                userContext.SubSystemVersion _
                                )
        result.ZaiKazeiKbn = DirectCast(ds, Zai.Fw.Data.ZaiKazeiKbnData)

        '非課税取引計算の表示に必要な項目を取得する
        ds = KomonsakiInfoDac.SelectInfo( _
                                    userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                                    )
        result.CmmKomonsakiInfo = DirectCast(ds, Zai.Fw.Data.CmmKomonsakiInfoData)

        '早期還付特例計算の表示に必要な項目を取得する
        ds = KomonsakiEarlyShohizeiInfoDac.SelectInfo( _
                                    userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion _
                                    )

        result.CmmKomonsakiEarlyShohizei = DirectCast(ds, Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)

        Return result

    End Function
#End Region

End Class
