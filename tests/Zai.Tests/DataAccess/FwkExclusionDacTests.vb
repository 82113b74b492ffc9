Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The client lock of the screens (T_FwkExclusion through FwkExclusionDac): a lock counts against every other screen of
''' the office's subsystem on the same client, and against all clients at system level, until its screen releases it.
''' </summary>
<Collection("Database")>
Public Class FwkExclusionDacTests

    Private Shared Function Screen(ByVal guid As String, ByVal naibuID As Integer) As ExclusionResultData.ExclusionParameters
        Return New ExclusionResultData.ExclusionParameters() With {.ExclusionGuid = guid, .JimushoID = "0001", .UserID = "zai01", .NaibuID = naibuID, .SubSystemID = "Zai"}
    End Function

    <Fact>
    Public Sub ALockCountsAgainstOtherScreensUntilReleased()
        Dim dac As New FwkExclusionDac()
        Dim level = ExclusionResultData.ExclusionLevel.SubSystem
        Dim othersOfSystem As Integer = dac.CountOthers(Screen("screen-b", 932), ExclusionResultData.ExclusionLevel.SystemLevel)
        dac.Insert(Screen("screen-a", 931), level)

        Assert.Equal(0, dac.CountOthers(Screen("screen-a", 931), level))
        Assert.Equal(1, dac.CountOthers(Screen("screen-b", 931), level))
        Assert.Equal(0, dac.CountOthers(Screen("screen-b", 932), level))
        Assert.Equal(othersOfSystem + 1, dac.CountOthers(Screen("screen-b", 932), ExclusionResultData.ExclusionLevel.SystemLevel))

        Assert.Equal(1, dac.Delete(Screen("screen-a", 931)))
        Assert.Equal(0, dac.CountOthers(Screen("screen-b", 931), level))
    End Sub

End Class
