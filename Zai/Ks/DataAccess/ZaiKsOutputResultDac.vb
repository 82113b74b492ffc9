' Assembles a ZaiKsOutputResultData for the user's JimushoID and NaibuID from two separate reads.
' ZaiOutputStyleDac fills ZaiOutputStyleData first, then ZaiBasicInfoDac fills ZaiBasicInfoData.
' The local DataSet variable is reused between the two.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 決算書作成データアクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.8.60")>
Public Class ZaiKsOutputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 決算書作成データを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <returns>取得した決算書作成データ</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKsOutputResultData

        Try

            Dim data As New ZaiKsOutputResultData

            '出力様式明細テーブル取得
            Dim ofDac As New ZaiOutputStyleDac
            ' Neither read gets a caller connection or transaction, and both use DataVersion 0.
            Dim ds As DataSet = ofDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                 Nothing, Nothing, 0)
            ' DirectCast throws InvalidCastException unless SelectInfo returned a
            ' ZaiOutputStyleData or a type derived from it.
            data.ZaiOutputStyleData = DirectCast(ds, ZaiOutputStyleData)

            '基本マスタテーブル取得
            Dim bDac As New ZaiBasicInfoDac
            ds = bDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                 Nothing, Nothing, 0)
            data.ZaiBasicInfoData = DirectCast(ds, ZaiBasicInfoData)

            SelectData = data

        Catch ex As Exception
            ' Throw rethrows the caught exception unchanged, keeping its stack trace, so a failure
            ' in either read returns no partial result.
            Throw

        End Try

    End Function

End Class
