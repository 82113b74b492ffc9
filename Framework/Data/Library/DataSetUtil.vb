' Applies one case-sensitivity value to a DataSet and then to each table it holds at call time, so
' string comparisons in the set and its tables agree.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' データセットの設定
    ''' </summary>
    Public NotInheritable Class DataSetUtil

        Private Sub New()
        End Sub

        ''' <summary>データセットとその全テーブルの文字列比較で大文字小文字を区別するかを設定する</summary>
        Public Shared Sub SetCaseSensitive(ByVal ds As DataSet, ByVal value As Boolean)
            ds.CaseSensitive = value
            For Each table As DataTable In ds.Tables
                table.CaseSensitive = value
            Next
        End Sub

    End Class

End Namespace
