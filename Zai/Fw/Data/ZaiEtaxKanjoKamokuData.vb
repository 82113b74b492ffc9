Imports Jalnorex.Ixvorio.Framework.Library

Partial Class ZaiEtaxKanjoKamokuData

    Partial Class M_ZaiEtaxKanjoKamokuDataTable
    End Class

End Class
