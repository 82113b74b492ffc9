' Adds a one-argument lookup that finds a combo item by its value.
Partial Public Class ZaiFwZeiRitsuKbnComboEditor

    ''' <summary>値が一致する項目の添字(見つからなければ -1)</summary>
    Public Function FindObject(ByVal obj As Object) As Integer
        ' Matches against each item's Value member rather than its shown text.
        Return FindObject(obj, -1, GrapeCity.Win.Input.TargetMember.Value)
    End Function

End Class
