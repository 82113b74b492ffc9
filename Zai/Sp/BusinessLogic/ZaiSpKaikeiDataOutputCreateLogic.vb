' Builds the result data for the accounting data output report from the caller's instruction data
' and the output style of the office and client. It sets a flag that says whether any instruction
' detail rows exist. It then fetches the output style using the user context's office ID and
' client internal ID. Finally it puts the header and detail instruction tables into the result
' unchanged.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 会計データ出力作成
''' </summary>
<ClassVersionAttribute("1.2.1")> _
Public Class ZaiSpKaikeiDataOutputCreateLogic
    Inherits BusinessLogicBase

#Region "会計データ出力 帳票データ作成"

    '-------------------------------------------------------------------------------
    '　機能：会計データ出力 帳票データ作成
    '　引数：userContext：ユーザコンテキスト
    '       ：kaikeiDataOutputData：会計データ出力データ
    '　戻値：ZaiSpKaikeiDataOutputResultData 会計データ出力結果データ
    '-------------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal kaikeiDataOutputData As Zai.Sp.Data.ZaiSpKaikeiDataOutputData) As Zai.Sp.Data.ZaiSpKaikeiDataOutputResultData

        Dim outputStyleDac As ZaiOutputStyleDac
        Dim result As New Zai.Sp.Data.ZaiSpKaikeiDataOutputResultData

        outputStyleDac = New ZaiOutputStyleDac

        '出力データの有無
        If kaikeiDataOutputData.KaikeiDataExportShijiShosaiOutput.C_ZaiKaikeiDataExportShijiShosaiOutput.Count = 0 Then
            result.OutputDataFlg = False
        Else
            result.OutputDataFlg = True
        End If

        '出力スタイルの取得
        result.OutputStyleDs = CType(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        '会計データ出力指示データ
        result.KaikeiDataExportShijiOutput = kaikeiDataOutputData.KaikeiDataExportShijiOutput

        '会計データ出力指示詳細データ
        result.KaikeiDataExportShijiShosaiOutput = kaikeiDataOutputData.KaikeiDataExportShijiShosaiOutput

        Return result
    End Function
#End Region

End Class
