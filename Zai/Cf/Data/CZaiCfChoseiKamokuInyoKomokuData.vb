Partial Public Class CZaiCfChoseiKamokuInyoKomokuData

    ''' <summary>
    ''' The changed rows of the given states as this typed data set (Nothing when there are
    ''' none), so callers reach C_ZaiCFChoseiKamokuInyoKomokuData on the result.
    ''' </summary>
    Public Overloads Function GetChanges(ByVal rowStates As DataRowState) As CZaiCfChoseiKamokuInyoKomokuData
        Return CType(MyBase.GetChanges(rowStates), CZaiCfChoseiKamokuInyoKomokuData)
    End Function

End Class
