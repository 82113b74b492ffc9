' Filters e-Tax account rows by industry alone, or by industry plus an inclusive major-category
' range from CategoryFrom to CategoryTo.
Partial Public Class frmZaiKsCSVKessanshoMappingInput

    Partial Private Structure FillterValue

        ''' <summary>
        ''' 業種が一致するe-Tax勘定科目か（大科目範囲の無いタブ用）
        ''' </summary>
        Public Function Check(ByVal row As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) As Boolean
            ' Category is ignored here, so every row of the matching industry passes whatever the
            ' range fields hold.
            Return row.Industry = Me.Industry
        End Function

        ''' <summary>
        ''' 業種が一致し、大科目がCategoryFromからCategoryToの範囲にあるe-Tax勘定科目か（GetETaxData と同じ文字列比較）
        ''' </summary>
        Public Function CheckNameAndCategory(ByVal row As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) As Boolean
            ' Both bounds are inclusive, so a row whose Category equals CategoryFrom or CategoryTo
            ' passes.
            Return row.Industry = Me.Industry AndAlso row.Category >= Me.CategoryFrom AndAlso row.Category <= Me.CategoryTo
        End Function

    End Structure

End Class
