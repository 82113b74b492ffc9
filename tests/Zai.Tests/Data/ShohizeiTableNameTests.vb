' For each of the two calculation classes, the three name lists are concatenated and each name is
' resolved through one instance's GetMatchDataSetProperty. The shared helper below then checks the
' resolved sets.
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Namespace Data

    ''' <summary>
    ''' ZaiShHonsokuCalcData / ZaiShKanniCalcData.GetMatchDataSetProperty with Get10PerTableNames,
    ''' GetVR030TableNames, GetVR051TableNames (016 Zai_Sh_Const.vb, ZaiShKanniCalcData.vb): every work
    ''' table a form revision lists resolves to its own DataSet.
    ''' </summary>
    Public Class ShohizeiTableNameTests

        Private Shared Sub EveryListedNameHasItsOwnDataSet(ByVal names As IEnumerable(Of String), ByVal resolve As Func(Of String, DataSet))
            ' Names that appear in more than one list are counted once.
            Dim distinctNames = names.Distinct().ToList()
            Dim sets = distinctNames.Select(resolve).ToList()
            ' No name may resolve to Nothing. The number of distinct DataSets must equal the
            ' number of distinct names, so no two names share a set.
            Assert.DoesNotContain(Nothing, sets)
            Assert.Equal(distinctNames.Count, sets.Distinct().Count())
        End Sub

        <Fact>
        Public Sub HonsokuTablesResolve()
            Dim data As New ZaiShHonsokuCalcData()
            EveryListedNameHasItsOwnDataSet(ZaiShHonsokuCalcData.Get10PerTableNames().Concat(ZaiShHonsokuCalcData.GetVR030TableNames()).Concat(ZaiShHonsokuCalcData.GetVR051TableNames()),
                                            AddressOf data.GetMatchDataSetProperty)
        End Sub

        <Fact>
        Public Sub KanniTablesResolve()
            Dim data As New ZaiShKanniCalcData()
            EveryListedNameHasItsOwnDataSet(ZaiShKanniCalcData.Get10PerTableNames().Concat(ZaiShKanniCalcData.GetVR030TableNames()).Concat(ZaiShKanniCalcData.GetVR051TableNames()),
                                            AddressOf data.GetMatchDataSetProperty)
        End Sub

    End Class

End Namespace
