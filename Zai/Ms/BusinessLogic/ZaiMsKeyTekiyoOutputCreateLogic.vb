' Builds the key tekiyo print result. The list comes from ZaiFw2TekiyoKeyDac for the user context,
' and the office and client output style set is loaded with the subsystem version. OutputDataFlg
' tells the caller whether any list row exists.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Title 　　 : キー摘要 印刷データ作成処理(ZaiMsKeyTekiyoOutputCreateLogic.vb)
''' Description: キー摘要 印刷データ作成処理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsKeyTekiyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' キー摘要 印刷データ作成処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <remarks>キー摘要 取得結果データ</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiMsKeyTekiyoOutputResultData
        Dim resultData As New ZaiMsKeyTekiyoOutputResultData()

        '摘要キー情報一覧の作成
        Dim dac As New ZaiFw2TekiyoKeyDac
        resultData.KeyTekiyoOutputDs = dac.SelectInfoKeyTekiyoOutput(userContext)

        Dim vZaiOutputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
        ' The two blank arguments take SelectInfo's optional defaults, so only office, client and
        ' SubSystemVersion narrow the lookup.
        resultData.OutputStyleDs = vZaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        , _
                        , _
                        userContext.SubSystemVersion)
        '出力データが存在しない場合、以降の処理は行わず終了とします
        If (resultData.KeyTekiyoOutputDs.C_ZaiKeyTekiyoOutput.Count = Jalnorex.Ixvorio.Framework.Library.Const_ZERO) Then
            resultData.OutputDataFlg = False
            Return resultData
        End If
        resultData.OutputDataFlg = True

        Return resultData

    End Function

End Class
