' Wraps two data-access calls for a given user context: one fetches
' ZaiSwFurikaeDenpyoOutputResultData, and the other turns a record count into a yes/no answer.
' Each method creates its own data-access object per call, and the class holds no state between
' calls.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.4.0")>
Public Class ZaiSwFurikaeDenpyoOutputBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Passes the whole user context straight to the DAC's SelectData and returns its result
    ''' unchanged.
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Zai.Sw.Data.ZaiSwFurikaeDenpyoOutputResultData
        Dim dac As New Zai.Sw.DataAccess.ZaiSwFurikaeDenpyoOutputResultDac()
        Return dac.SelectData(userContext)
    End Function

    Public Function CheckMixFukugoShokuchiFurikaeDenpyo(ByVal userContext As Framework.Data.UserContextData, _
                                                        ByVal fromDate As DateTime, _
                                                        ByVal toDate As DateTime, _
                                                        ByVal kessanKbn() As String, _
                                                        ByVal fukugoKanjoKamokuNaibuID As Integer, _
                                                        ByVal shokuchiKamokuNaibuID As Integer) As Boolean
        Dim dac As New Zai.Fw2.DataAccess.ZaiFw2ShiwakeDenpyoDac
        Dim shiwakeDenpyoCount As Integer = 0

        ' The office ID and the Komonsaki NaibuID come from userContext, so Komonsaki must be set
        ' before this call. The last three arguments are always Nothing, Nothing and 0.
        shiwakeDenpyoCount = dac.GetMixFukugoShokuchiFurikaeDenpyoCount(userContext.JimushoID, _
                                                                userContext.Komonsaki.NaibuID, _
                                                                fromDate, _
                                                                toDate, _
                                                                kessanKbn, _
                                                                fukugoKanjoKamokuNaibuID, _
                                                                shokuchiKamokuNaibuID, _
                                                                Nothing, _
                                                                Nothing, _
                                                                0)

        ' A count of 1 or more returns True, for example 3 gives True. A count of 0 gives False,
        ' and so would any negative count.
        If 1 <= shiwakeDenpyoCount Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
