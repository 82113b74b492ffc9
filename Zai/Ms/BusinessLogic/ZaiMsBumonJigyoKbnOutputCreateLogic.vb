' Builds the data for the department business-category report. It loads the client's output-style
' settings, then the department rows between the two given codes, and sets a flag telling the
' caller whether any department row was found. Both datasets land on one new result object, which
' is returned, and nothing is stored on the class.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

'******************************************************************************************************************************
'  更新履歴　　20150623
'******************************************************************************************************************************

<ClassVersion("1.0.1")> Public Class ZaiMsBumonJigyoKbnOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' レポートデータを作成する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal fromBumonCode As String, ByVal toBumonCode As String) _
        As ZaiMsBumonJigyoKbnOutputResultData

        '結果用データクラスのインスタンスを生成
        Dim resultData As New ZaiMsBumonJigyoKbnOutputResultData

        'データの取得

        '出力形態
        Dim zairOutputStyleDac As New ZaiOutputStyleDac
        ' The subsystem version from the user context is passed as the last argument here, rather
        ' than the fixed 0 used in the department query below.
        resultData.OutputStyleDs = DirectCast(zairOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                                            userContext.Komonsaki.NaibuID, _
                                                                            Nothing, _
                                                                            Nothing, _
                                                                            userContext.SubSystemVersion), ZaiOutputStyleData)

        '部門事業区分取得
        Dim dac As New CmmFw2ZaiKomonsakiBumonInfoDac
        ' The from and to department codes are passed as given, with no check of their order or
        ' emptiness in this layer.
        resultData.BumonJigyoKbnOutputDs = DirectCast(dac.SelectBumonJigyoKbnInfo(userContext, fromBumonCode, toBumonCode, Nothing, Nothing, 0), CZaiBumonJigyoKbnOutputData)

        'データ件数のセット
        If resultData.BumonJigyoKbnOutputDs.C_ZaiBumonJigyoKbnOutput.Count = 0 Then
            ' An empty department range clears the flag, but the output style stays loaded on the
            ' result.
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If

        Return resultData

    End Function

End Class
