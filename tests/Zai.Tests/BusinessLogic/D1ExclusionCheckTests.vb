Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The client lock a screen takes on open and gives back on close (FwkExclusionLogic): on close the
    ''' screens ask ExclusionCheck whether the key is registered and release their lock only when it
    ''' is (CheckResult False), so the check must find the screen's own lock, or the client stays
    ''' locked for every later screen.
    ''' </summary>
    <Collection("Database")>
    Public Class D1ExclusionCheckTests

        Private Shared Function Context() As UserContextData
            Dim uc As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            uc.User.UserID = "zai01"
            uc.Komonsaki.NaibuID = 941
            Return uc
        End Function

        Private Shared Function Screen(ByVal guid As String) As ExclusionResultData.ExclusionParameters
            Return New ExclusionResultData.ExclusionParameters() With {.ExclusionGuid = guid, .JimushoID = "0001", .UserID = "zai01", .NaibuID = 941, .SubSystemID = "Zai"}
        End Function

        <Fact>
        Public Sub AScreenClosedAsTheScreensDoFreesTheClientForTheNext()
            Dim logic As New FwkExclusionLogic()
            Dim level = ExclusionResultData.ExclusionLevel.None
            Assert.True(logic.ExclusionRegister(Context(), Screen("d1-screen-a"), level, False).CheckResult)

            ' The close of frmZaiShKentoInput / frmZaiMsTekiyoInput: check, then release when registered.
            Dim check = logic.ExclusionCheck(Context(), Screen("d1-screen-a"), level, False)
            Assert.False(check.CheckResult)
            If Not check.CheckResult Then logic.ExclusionRelease(Context(), Screen("d1-screen-a"), True)

            Assert.True(logic.ExclusionCheck(Context(), Screen("d1-screen-a"), level, False).CheckResult)
            Dim nextScreen = logic.ExclusionRegister(Context(), Screen("d1-screen-b"), level, False)
            Assert.True(nextScreen.CheckResult)
            logic.ExclusionRelease(Context(), Screen("d1-screen-b"), True)
        End Sub

    End Class

End Namespace
