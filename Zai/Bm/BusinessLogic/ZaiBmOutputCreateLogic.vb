' Builds report data for the department output. The department rows from
' CmmFw2ZaiKomonsakiBumonInfoDac are cast to CZaiBumonOutputData and decide OutputDataFlg. The
' output style rows are then fetched and cast to ZaiOutputStyleData. Both are stored on one result
' object that is returned to the caller.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' 部門指定機能ボタン
''' </summary>
<ClassVersion("1.0.1")>
Public Class ZaiBmOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' レポート用データの作成処理
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiBmOutputResultData
        Dim resultData As New ZaiBmOutputResultData

        ' 出力データセット
        Dim dac As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim ds As DataSet = dac.SelectInfoFw2BumonOutputJoin(userContext, Nothing, Nothing, 0)
        ' CType throws InvalidCastException if the DAC returns a DataSet of any other type.
        resultData.BumonOutputDs = CType(ds, CZaiBumonOutputData)

        ' OutputDataFlg is False exactly when the department table has no rows.
        If resultData.BumonOutputDs.C_ZaiBumonOutput.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If

        '帳票出力スタイル情報取得
        Dim dacZaiOutputStyle As New ZaiOutputStyleDac
        ' ds is reused here, so from this line on it refers to the style dataset, not the
        ' department dataset.
        ds = dacZaiOutputStyle.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        resultData.OutputStyleDs = CType(ds, ZaiOutputStyleData)

        ds.Dispose()

        Return resultData
    End Function

End Class
