' Holds the tooltip entries for one sheet as a list, with RowNo choosing the row they apply to,
' and finds an entry by comparing SearchData with a cell value.
Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' シートのセルに出すツールチップ（検索値と表示文字列）の一覧
    ''' </summary>
    <Serializable()>
    Public Class SheetToolTipDataCollection
        Inherits List(Of SheetToolTipData)

        ''' <summary>対象の行番号（Integer.MinValue は全行）</summary>
        Public Property RowNo As Integer = Integer.MinValue

        ''' <summary>SearchData が一致する最初の項目（なければ Nothing）</summary>
        Public Function GetToolTipData(ByVal searchData As String) As SheetToolTipData
            For Each item As SheetToolTipData In Me
                ' VB string equality treats Nothing and an empty string as equal, so searching for
                ' Nothing matches an entry whose SearchData is empty. With duplicate SearchData
                ' values, the first one added wins.
                If item.SearchData = searchData Then Return item
            Next
            Return Nothing
        End Function

    End Class

End Namespace
