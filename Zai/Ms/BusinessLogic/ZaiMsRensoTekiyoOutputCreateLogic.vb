' Builds ZaiMsRensoTekiyoOutputResultData for the codes from kamokuCodeFrom to kamokuCodeTo. The
' list comes from ZaiFw2TekiyoRensoDac for the user context, and the output style set is loaded
' for the office and client with the subsystem version. OutputDataFlg tells the caller whether any
' list row exists. The steps match ZaiMsKeyTekiyoOutputCreateLogic and differ only in the data
' access object and the range arguments.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Title 　　 : 連想摘要 印刷データ作成処理(ZaiMsRensoTekiyoOutputCreateLogic.vb)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiMsRensoTekiyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 連想摘要 印刷データ作成処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <remarks>連想摘要 取得結果データ</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                      ByVal kamokuCodeFrom As String, _
                                      ByVal kamokuCodeTo As String) _
                                            As ZaiMsRensoTekiyoOutputResultData
        Dim resultData As New ZaiMsRensoTekiyoOutputResultData()

        '連想摘要一覧の作成
        Dim dac As New ZaiFw2TekiyoRensoDac
        ' Unlike the genpon variant, no KamokuTaikeiNaibuID is passed, so only the user context
        ' and the code range shape the list.
        resultData.RensoTekiyoOutputDs = dac.SelectInfoRensoTekiyoOutput(userContext, _
                                                                         kamokuCodeFrom, _
                                                                         kamokuCodeTo)

        Dim vZaiOutputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
        ' The blank arguments use SelectInfo's optional defaults.
        resultData.OutputStyleDs = vZaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        , _
                        , _
                        userContext.SubSystemVersion)
        '出力データが存在しない場合、以降の処理は行わず終了とします
        If (resultData.RensoTekiyoOutputDs.C_ZaiRensoTekiyoOutput.Count = Jalnorex.Ixvorio.Framework.Library.Const_ZERO) Then
            resultData.OutputDataFlg = False
            Return resultData
        End If
        resultData.OutputDataFlg = True

        Return resultData
    End Function

End Class
