' Adds a value lookup that calls the three-argument FindObject with -1 and TargetMember.Value, and
' a hidden read-only Value that returns GetSeikyuKbn.
Partial Public Class ZaiFwSeikyuKbnComboEditor

    ''' <summary>値が一致する項目の添字(見つからなければ -1)</summary>
    Public Function FindObject(ByVal obj As Object) As Integer
        Return FindObject(obj, -1, GrapeCity.Win.Input.TargetMember.Value)
    End Function

    ''' <summary>選択されている請求区分(GetSeikyuKbn と同じ。空の項目は空文字)</summary>
    <System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Value As Object
        Get
            Return GetSeikyuKbn()
        End Get
    End Property

End Class
