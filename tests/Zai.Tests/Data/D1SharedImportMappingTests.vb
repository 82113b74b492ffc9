Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' The receipt and shared import screens (068) reuse a stored mapping rule instead of adding a
    ''' duplicate when M_ZaiSharedImportMappingRow.EqualsCondition / CompareMapping finds the same rule:
    ''' the rule's conditions and results decide, its number, order and stamps do not.
    ''' </summary>
    Public Class D1SharedImportMappingTests

        Private Shared Function Rule(ByVal ds As ZaiSharedImportMappingData, ByVal renban As Integer, ByVal tradeName As String, ByVal kamokuNaibuID As Integer) As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            Dim row = ds.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow()
            row.JimushoID = "0001"
            row.NaibuID = 1
            row.ServiceType = "F01"
            row.KamokuType = "0"
            row.DataClass = "1"
            row.Payment = "1"
            row.AiteRenban = 0
            row.TradeName = tradeName
            row.KamokuNaibuID = kamokuNaibuID
            row.Renban = renban
            row.LastUseDate = New Date(2026, 4, renban)
            ds.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(row)
            Return row
        End Function

        <Fact>
        Public Sub TheSameRuleUnderAnotherNumberIsReusedAnOtherRuleIsNot()
            Dim ds As New ZaiSharedImportMappingData()
            Dim stored = Rule(ds, 1, "コンビニ", 10)

            Assert.True(stored.EqualsCondition(Rule(ds, 2, "コンビニ", 10)))
            Assert.True(stored.CompareMapping(Rule(ds, 3, "コンビニ", 10)))
            Assert.False(stored.EqualsCondition(Rule(ds, 4, "書店", 10)))
            Assert.False(stored.CompareMapping(Rule(ds, 5, "コンビニ", 11)))
        End Sub

    End Class

End Namespace
