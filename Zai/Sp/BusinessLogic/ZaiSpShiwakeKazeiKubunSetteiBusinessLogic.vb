' Starts taxation-class setting for a range of months. It forwards the user context, the kiKbn
' selector and the from and to months to a new ZaiSpShiwakeKazeiKubunSetteiDac.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 課税区分設定
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpShiwakeKazeiKubunSetteiBusinessLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' 課税区分設定処理開始
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kiKbn">実行する処理済・未</param>
    ''' <param name="fromTsuki">期間From</param>
    ''' <param name="toTsuki">期間To</param>
    ''' <remarks></remarks>
    Public Sub KazeiKubunSettei(ByVal userContext As UserContextData,
                                ByVal kiKbn As String,
                                ByVal fromTsuki As Integer,
                                ByVal toTsuki As Integer)

        Dim sDac As New ZaiSpShiwakeKazeiKubunSetteiDac

        ' The remaining arguments are always False, Nothing, Nothing and 0. fromTsuki is not
        ' checked against toTsuki here.
        sDac.KazeiKubunSettei(userContext, kiKbn, _
                              fromTsuki, toTsuki, False, Nothing, Nothing, 0)

        sDac = Nothing

    End Sub
End Class
